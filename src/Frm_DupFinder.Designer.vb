Partial Class Frm_DupFinder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComponentContainer = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_DupFinder))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.ToolbarImages = New ImageList(Me.ComponentContainer)
        Me.ToolbarSeparator1 = New ToolStripSeparator()
        Me.ToolbarSeparator2 = New ToolStripSeparator()
        Me.ToolbarSeparator3 = New ToolStripSeparator()
        Me.ToolbarSeparator4 = New ToolStripSeparator()
        Me.ToolbarSeparator5 = New ToolStripSeparator()
        Me.SingleScanWorker = New System.ComponentModel.BackgroundWorker()
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.ComponentContainer)
        Me.FilesActionsMenu = New ContextMenuStrip(Me.ComponentContainer)
        Me.OpenMenuItem = New ToolStripMenuItem()
        Me.RenameThisFileMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator12 = New ToolStripSeparator()
        Me.MarkMenuItem = New ToolStripMenuItem()
        Me.MarkThisFileMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator11 = New ToolStripSeparator()
        Me.FileActionsMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator13 = New ToolStripSeparator()
        Me.OpenFileLocationMenuItem = New ToolStripMenuItem()
        Me.UnmarkMenuItem = New ToolStripMenuItem()
        Me.UnmarkThisFileMenuItem = New ToolStripMenuItem()
        Me.UnmarkAllThisFileTypeMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator7 = New ToolStripSeparator()
        Me.UnmarkAllInFolderMenuItem = New ToolStripMenuItem()
        Me.UnmarkAllInFolderTreeMenuItem = New ToolStripMenuItem()
        Me.UnmarkTheseFilesGroupMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator16 = New ToolStripSeparator()
        Me.UnmarkAllMenuItem = New ToolStripMenuItem()
        Me.MarkAllFileTypeMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator6 = New ToolStripSeparator()
        Me.MarkAllInFolderMenuItem = New ToolStripMenuItem()
        Me.MarkAllInFolderTreeMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator15 = New ToolStripSeparator()
        Me.MarkTheseFilesGroupMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator14 = New ToolStripSeparator()
        Me.ToolbarSeparator8 = New ToolStripSeparator()
        Me.RemoveMenuItem = New ToolStripMenuItem()
        Me.RemoveMarkedFilesMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator9 = New ToolStripSeparator()
        Me.RemoveThisFileFromListMenuItem = New ToolStripMenuItem()
        Me.RemoveThisFileTypeFromListMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparator10 = New ToolStripSeparator()
        Me.RemoveAllFilesInFolderMenuItem = New ToolStripMenuItem()
        Me.RemoveAllFilesInFolderTreeMenuItem = New ToolStripMenuItem()
        Me.ListImages = New ImageList(Me.ComponentContainer)
        Me.ToolTipHelper = New ToolTip(Me.ComponentContainer)
        Me.ContentPanel2 = New Panel()
        Me.StatusStripBar = New StatusStrip()
        Me.StatusLabel = New ToolStripStatusLabel()
        Me.OptionsDropDown = New ToolStripDropDownButton()
        Me.MenuItem24 = New ToolStripMenuItem()
        Me.MenuItem25 = New ToolStripMenuItem()
        Me.EscCancelMessageLabel = New ToolStripStatusLabel()
        Me.StatusLabelOne = New ToolStripStatusLabel()
        Me.HelpMenu = New ContextMenuStrip(Me.ComponentContainer)
        Me.HelpMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparatorEight = New ToolStripSeparator()
        Me.CheckForUpdateMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparatorFive = New ToolStripSeparator()
        Me.MenuItem28 = New ToolStripMenuItem()
        Me.MenuItem29 = New ToolStripMenuItem()
        Me.ToolbarSeparatorSeven = New ToolStripSeparator()
        Me.AboutMenuItem = New ToolStripMenuItem()
        Me.DuplicateSelectionMenu = New ContextMenuStrip(Me.ComponentContainer)
        Me.UsingCreationDateMenuItem = New ToolStripMenuItem()
        Me.KeepOldestFilesMenuItem = New ToolStripMenuItem()
        Me.KeepNewestFilesMenuItem = New ToolStripMenuItem()
        Me.UsingModifyDateMenuItem = New ToolStripMenuItem()
        Me.KeepOldestModifiedFilesMenuItem = New ToolStripMenuItem()
        Me.KeepNewestModifiedFilesMenuItem = New ToolStripMenuItem()
        Me.ToolbarSeparatorNine = New ToolStripSeparator()
        Me.ReverseSelectionMenuItem = New ToolStripMenuItem()
        Me.UnselectAllMenuItem = New ToolStripMenuItem()
        Me.ImportExportListMenu = New ContextMenuStrip(Me.ComponentContainer)
        Me.ClearMenuItem = New ToolStripMenuItem()
        Me.ExportMenuItem = New ToolStripMenuItem()
        Me.OptionsHostPanel = New Panel()
        Me.CheckNewVersionWorker = New System.ComponentModel.BackgroundWorker()
        Me.VersionLabel = New ToolStripStatusLabel()
        Me.VersionStatusLabel = New ToolStripStatusLabel()
        Me.ScanSwitchTabs = New SilentTabControl()
        Me.ScanSettingsPage = New TabPage()
        Me.ScanFiltersPanel = New Panel()
        Me.FirstGroupBox = New GroupBox()
        Me.HeaderBarPanel = New Panel()
        Me.FilterStatusLabel = New Label()
        Me.StatusBubblePicture = New PictureBox()
        Me.StartScanButton = New Button()
        Me.FileTypesPanel = New Panel()
        Me.SecondGroupBox = New GroupBox()
        Me.HeaderLabelTwo = New Label()
        Me.HeaderLabelOne = New Label()
        Me.EditExcludedFileTypesButton = New Button()
        Me.EditIncludedFileTypesButton = New Button()
        Me.IncludedFileTypesTextBox = New TextBox()
        Me.ExcludedFileTypesTextBox = New TextBox()
        Me.ScanFileSizeCheckBox = New FilterGroupBox(Me.ComponentContainer)
        Me.FileSizeToNumeric = New NumericUpDown()
        Me.FileSizeFromCombo = New ComboBox()
        Me.FileSizeToCombo = New ComboBox()
        Me.FileSizeFromNumeric = New NumericUpDown()
        Me.ScanFileDatesCheckBox = New FilterGroupBox(Me.ComponentContainer)
        Me.ByCreateDateRadio = New RadioButton()
        Me.FileDateToPicker = New DateTimePicker()
        Me.DateLabelFour = New Label()
        Me.FileDateFromPicker = New DateTimePicker()
        Me.ByModifyDateRadio = New RadioButton()
        Me.DateLabelThree = New Label()
        Me.ScanTypePanel = New Panel()
        Me.HeaderCustomPanel = New GradientBorderPanel(Me.ComponentContainer)
        Me.ScanTypeLabel = New Label()
        Me.AllFileTypesRadio = New RadioButton()
        Me.ImageFilesRadio = New RadioButton()
        Me.AudioFilesRadio = New RadioButton()
        Me.SettingsLinkLabel = New LinkLabel()
        Me.FoldersPanel = New Panel()
        Me.ThirdGroupBox = New GroupBox()
        Me.DragDropMessagePanel = New Panel()
        Me.ManageFoldersPanel = New Panel()
        Me.RemoveSelectedButton = New Button()
        Me.ClearAllButton = New Button()
        Me.AddFoldersButton = New Button()
        Me.FoldersTabControl = New TabControl()
        Me.IncludedPage = New TabPage()
        Me.IncludedFoldersList = New DoubleBufferedListView(Me.ComponentContainer)
        Me.IncludedColumnHeader = New ColumnHeader()
        Me.ExcludedPage = New TabPage()
        Me.ExcludedFoldersList = New DoubleBufferedListView(Me.ComponentContainer)
        Me.ExcludedColumnHeader = New ColumnHeader()
        Me.ToolsPanel = New ContainerPanel(Me.ComponentContainer)
        Me.LoadProjectButton = New Button()
        Me.NewProjectButton = New Button()
        Me.SaveProjectButton = New Button()
        Me.ScanProgressPage = New TabPage()
        Me.FourthGroupBox = New GroupBox()
        Me.FoldersFilesLabel = New Label()
        Me.ScanResultMessageLabel = New Label()
        Me.FixButton = New Button()
        Me.PieChartPanel = New ContainerPanel(Me.ComponentContainer)
        Me.PieChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ScanTypeMessagePanel = New GradientBorderPanel(Me.ComponentContainer)
        Me.FileList = New DoubleBufferedTablePanel(Me.ComponentContainer)
        Me.CaptionTwentyFive = New Label()
        Me.ProgScanFiltersLabel = New Label()
        Me.ProgScanTypeLabel = New Label()
        Me.CaptionTwentyFour = New Label()
        Me.ProgScanUsingLabel = New Label()
        Me.CaptionNine = New Label()
        Me.ScanResultCountsPanel = New ContainerPanel(Me.ComponentContainer)
        Me.ResultCaptionFive = New Label()
        Me.ResultCaptionTwenty = New Label()
        Me.ScanResultLayoutPanel = New DoubleBufferedTablePanel(Me.ComponentContainer)
        Me.ResultCaptionSeven = New Label()
        Me.ResultCaptionSix = New Label()
        Me.DupSizeLabel = New Label()
        Me.FoundDuplicatesLabel = New Label()
        Me.TotalFilesLabel = New Label()
        Me.ProgressCaptionSeventeen = New Label()
        Me.ProgressCaptionTwentyOne = New Label()
        Me.ProgressCaptionTwelve = New Label()
        Me.ProgressCaptionNineteen = New Label()
        Me.ScannedFilesLabel = New Label()
        Me.OriginalFilesLabel = New Label()
        Me.ProgressCaptionEleven = New Label()
        Me.ScanStatsPanel = New ContainerPanel(Me.ComponentContainer)
        Me.ActionLabel = New Label()
        Me.RemainingTimeCaptionLabel = New Label()
        Me.RemainingTimeLabel = New Label()
        Me.ProgressIndicatorControl = New GaugePanel()
        Me.RescanButton2 = New Button()
        Me.StopScanButton = New Button()
        Me.ScanTimeLabel = New Label()
        Me.ResolveDuplicatesPage = New TabPage()
        Me.ResultPanel = New Panel()
        Me.FinalResultSplitContainer = New SplitContainer()
        Me.ScanResultsTabControl = New TabControl()
        Me.FilesListPage = New TabPage()
        Me.ScanResultGrid = New DataGridView()
        Me.FoldersListPage = New TabPage()
        Me.ScanFoldersGrid = New DataGridView()
        Me.FileTypeListPage = New TabPage()
        Me.ResultFileTypesGrid = New DataGridView()
        Me.ResultSidePanel = New Panel()
        Me.ResultLayoutPanel = New TableLayoutPanel()
        Me.ScannedCaptionTwentyThree = New Label()
        Me.SelectedSizeLabel = New Label()
        Me.ScannedFilesResultLabel = New Label()
        Me.SelectedSizeCaption = New Label()
        Me.ResultCaptionFifteen = New Label()
        Me.SelectedCountsLabel = New Label()
        Me.OrgDuplicateCountsLabel = New Label()
        Me.ResultCaptionEighteen = New Label()
        Me.StatusPanel = New Panel()
        Me.PreviewTextBox = New RichTextBox()
        Me.PreviewHostPanel = New Panel()
        Me.PreviewPicture = New PictureBox()
        Me.PreviewPanel2 = New Panel()
        Me.PreviewFileNameLabel = New Label()
        Me.ResultActionPanel = New Panel()
        Me.PreviewCustomPanel = New GradientBorderPanel(Me.ComponentContainer)
        Me.ResolveDuplicatesButton = New Button()
        Me.PreviewFilesButton = New Button()
        Me.FiltersComboBox = New ComboBox()
        Me.ResultFilterLabel = New Label()
        Me.ManageScanResultButton = New Button()
        Me.DuplicateSelectionButton = New Button()
        Me.UpperHeaderPanel = New ContainerPanel(Me.ComponentContainer)
        Me.SettingsRadio = New RadioButton()
        Me.ProgressRadio = New RadioButton()
        Me.ResolveRadio = New RadioButton()
        Me.HeaderCaptionEight = New Label()
        Me.LogoPicture = New PictureBox()
        Me.MinimizeButton = New Button()
        Me.RestoreButton = New Button()
        Me.CloseButton = New Button()
        Me.HelpButton2 = New Button()
        Me.SettingsButton = New Button()
        Me.HeaderCaptionTen = New Label()
        Me.FilesActionsMenu.SuspendLayout()
        Me.ContentPanel2.SuspendLayout()
        Me.StatusStripBar.SuspendLayout()
        Me.HelpMenu.SuspendLayout()
        Me.DuplicateSelectionMenu.SuspendLayout()
        Me.ImportExportListMenu.SuspendLayout()
        Me.OptionsHostPanel.SuspendLayout()
        Me.ScanSwitchTabs.SuspendLayout()
        Me.ScanSettingsPage.SuspendLayout()
        Me.ScanFiltersPanel.SuspendLayout()
        Me.FirstGroupBox.SuspendLayout()
        Me.HeaderBarPanel.SuspendLayout()
        CType(Me.StatusBubblePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FileTypesPanel.SuspendLayout()
        Me.SecondGroupBox.SuspendLayout()
        Me.ScanFileSizeCheckBox.SuspendLayout()
        CType(Me.FileSizeToNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSizeFromNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScanFileDatesCheckBox.SuspendLayout()
        Me.ScanTypePanel.SuspendLayout()
        Me.HeaderCustomPanel.SuspendLayout()
        Me.FoldersPanel.SuspendLayout()
        Me.ThirdGroupBox.SuspendLayout()
        Me.ManageFoldersPanel.SuspendLayout()
        Me.FoldersTabControl.SuspendLayout()
        Me.IncludedPage.SuspendLayout()
        Me.ExcludedPage.SuspendLayout()
        Me.ToolsPanel.SuspendLayout()
        Me.ScanProgressPage.SuspendLayout()
        Me.FourthGroupBox.SuspendLayout()
        Me.PieChartPanel.SuspendLayout()
        CType(Me.PieChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScanTypeMessagePanel.SuspendLayout()
        Me.FileList.SuspendLayout()
        Me.ScanResultCountsPanel.SuspendLayout()
        Me.ScanResultLayoutPanel.SuspendLayout()
        Me.ScanStatsPanel.SuspendLayout()
        Me.ProgressIndicatorControl.SuspendLayout()
        Me.ResolveDuplicatesPage.SuspendLayout()
        Me.ResultPanel.SuspendLayout()
        CType(Me.FinalResultSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FinalResultSplitContainer.Panel1.SuspendLayout()
        Me.FinalResultSplitContainer.Panel2.SuspendLayout()
        Me.FinalResultSplitContainer.SuspendLayout()
        Me.ScanResultsTabControl.SuspendLayout()
        Me.FilesListPage.SuspendLayout()
        CType(Me.ScanResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FoldersListPage.SuspendLayout()
        CType(Me.ScanFoldersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FileTypeListPage.SuspendLayout()
        CType(Me.ResultFileTypesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultSidePanel.SuspendLayout()
        Me.ResultLayoutPanel.SuspendLayout()
        Me.StatusPanel.SuspendLayout()
        CType(Me.PreviewPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreviewPanel2.SuspendLayout()
        Me.ResultActionPanel.SuspendLayout()
        Me.PreviewCustomPanel.SuspendLayout()
        Me.UpperHeaderPanel.SuspendLayout()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolbarImages
        '
        Me.ToolbarImages.ImageStream = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603437)), ImageListStreamer)
        ' The list's art is missing: blank placeholders stand in for its images.
        Me.ToolbarImages.Images.AddRange(Enumerable.Repeat(Of Image)(New Bitmap(16, 16), 5).ToArray())
        Me.ToolbarImages.TransparentColor = Color.Transparent
        Me.ToolbarImages.Images.SetKeyName(0, ResourceStrings.DecodeString(-1519603395))
        Me.ToolbarImages.Images.SetKeyName(1, ResourceStrings.DecodeString(-1519603415))
        Me.ToolbarImages.Images.SetKeyName(2, ResourceStrings.DecodeString(-1519603387))
        Me.ToolbarImages.Images.SetKeyName(3, ResourceStrings.DecodeString(-1519603343))
        Me.ToolbarImages.Images.SetKeyName(4, ResourceStrings.DecodeString(-1519603356))
        '
        'ToolbarSeparator1
        '
        Me.ToolbarSeparator1.Name = ResourceStrings.DecodeString(-1519603306)
        Me.ToolbarSeparator1.Size = New Size(6, 58)
        '
        'ToolbarSeparator2
        '
        Me.ToolbarSeparator2.Name = ResourceStrings.DecodeString(-1519603320)
        Me.ToolbarSeparator2.Size = New Size(6, 58)
        '
        'ToolbarSeparator3
        '
        Me.ToolbarSeparator3.Name = ResourceStrings.DecodeString(-1519603294)
        Me.ToolbarSeparator3.Size = New Size(6, 58)
        '
        'ToolbarSeparator4
        '
        Me.ToolbarSeparator4.Alignment = ToolStripItemAlignment.Right
        Me.ToolbarSeparator4.Name = ResourceStrings.DecodeString(-1519603260)
        Me.ToolbarSeparator4.Size = New Size(6, 58)
        '
        'ToolbarSeparator5
        '
        Me.ToolbarSeparator5.Name = ResourceStrings.DecodeString(-1519603202)
        Me.ToolbarSeparator5.Size = New Size(6, 58)
        '
        'SingleScanWorker
        '
        Me.SingleScanWorker.WorkerReportsProgress = True
        Me.SingleScanWorker.WorkerSupportsCancellation = True
        '
        'FilesActionsMenu
        '
        Me.FilesActionsMenu.Items.AddRange(New ToolStripItem() {Me.OpenMenuItem, Me.RenameThisFileMenuItem, Me.ToolbarSeparator12, Me.MarkMenuItem, Me.UnmarkMenuItem, Me.RemoveMenuItem, Me.ToolbarSeparator11, Me.FileActionsMenuItem, Me.ToolbarSeparator13, Me.OpenFileLocationMenuItem})
        Me.FilesActionsMenu.LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.FilesActionsMenu.Name = ResourceStrings.DecodeString(-1519603696)
        Me.FilesActionsMenu.Size = New Size(173, 132)
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603703)), Image)
        Me.OpenMenuItem.Name = ResourceStrings.DecodeString(-1519603669)
        Me.OpenMenuItem.Size = New Size(172, 22)
        Me.OpenMenuItem.Text = ResourceStrings.DecodeString(-1519603633)
        '
        'RenameThisFileMenuItem
        '
        Me.RenameThisFileMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603600)), Image)
        Me.RenameThisFileMenuItem.Name = ResourceStrings.DecodeString(-1519603580)
        Me.RenameThisFileMenuItem.Size = New Size(172, 22)
        Me.RenameThisFileMenuItem.Text = ResourceStrings.DecodeString(-1519603550)
        '
        'ToolbarSeparator12
        '
        Me.ToolbarSeparator12.Name = ResourceStrings.DecodeString(-1519603493)
        Me.ToolbarSeparator12.Size = New Size(169, 6)
        '
        'MarkMenuItem
        '
        Me.MarkMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.MarkThisFileMenuItem, Me.MarkAllFileTypeMenuItem, Me.MarkAllInFolderMenuItem, Me.MarkAllInFolderTreeMenuItem, Me.ToolbarSeparator6, Me.MarkTheseFilesGroupMenuItem})
        Me.MarkMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603460)), Image)
        Me.MarkMenuItem.Name = ResourceStrings.DecodeString(-1519601890)
        Me.MarkMenuItem.Size = New Size(172, 22)
        Me.MarkMenuItem.Text = ResourceStrings.DecodeString(-1519609726)
        '
        'MarkThisFileMenuItem
        '
        Me.MarkThisFileMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601870)), Image)
        Me.MarkThisFileMenuItem.Name = ResourceStrings.DecodeString(-1519601852)
        Me.MarkThisFileMenuItem.Size = New Size(146, 22)
        Me.MarkThisFileMenuItem.Text = ResourceStrings.DecodeString(-1519601824)
        '
        'ToolbarSeparator11
        '
        Me.ToolbarSeparator11.Name = ResourceStrings.DecodeString(-1519601767)
        Me.ToolbarSeparator11.Size = New Size(169, 6)
        '
        'FileActionsMenuItem
        '
        Me.FileActionsMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601742)), Image)
        Me.FileActionsMenuItem.ImageAlign = ContentAlignment.MiddleRight
        Me.FileActionsMenuItem.Name = ResourceStrings.DecodeString(-1519601723)
        Me.FileActionsMenuItem.Size = New Size(172, 22)
        Me.FileActionsMenuItem.Text = ResourceStrings.DecodeString(-1519601690)
        '
        'ToolbarSeparator13
        '
        Me.ToolbarSeparator13.Name = ResourceStrings.DecodeString(-1519602151)
        Me.ToolbarSeparator13.Size = New Size(169, 6)
        '
        'OpenFileLocationMenuItem
        '
        Me.OpenFileLocationMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602126)), Image)
        Me.OpenFileLocationMenuItem.Name = ResourceStrings.DecodeString(-1519602112)
        Me.OpenFileLocationMenuItem.Size = New Size(172, 22)
        Me.OpenFileLocationMenuItem.Text = ResourceStrings.DecodeString(-1519602072)
        '
        'UnmarkMenuItem
        '
        Me.UnmarkMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.UnmarkThisFileMenuItem, Me.UnmarkAllThisFileTypeMenuItem, Me.ToolbarSeparator7, Me.UnmarkAllInFolderMenuItem, Me.UnmarkAllInFolderTreeMenuItem, Me.UnmarkTheseFilesGroupMenuItem, Me.ToolbarSeparator16, Me.UnmarkAllMenuItem})
        Me.UnmarkMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602047)), Image)
        Me.UnmarkMenuItem.Name = ResourceStrings.DecodeString(-1519602003)
        Me.UnmarkMenuItem.Size = New Size(213, 22)
        Me.UnmarkMenuItem.Text = ResourceStrings.DecodeString(-1519601981)
        '
        'UnmarkThisFileMenuItem
        '
        Me.UnmarkThisFileMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601936)), Image)
        Me.UnmarkThisFileMenuItem.Name = ResourceStrings.DecodeString(-1519602428)
        Me.UnmarkThisFileMenuItem.Size = New Size(226, 22)
        Me.UnmarkThisFileMenuItem.Text = ResourceStrings.DecodeString(-1519602398)
        '
        'UnmarkAllThisFileTypeMenuItem
        '
        Me.UnmarkAllThisFileTypeMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602363)), Image)
        Me.UnmarkAllThisFileTypeMenuItem.Name = ResourceStrings.DecodeString(-1519602282)
        Me.UnmarkAllThisFileTypeMenuItem.Size = New Size(226, 22)
        Me.UnmarkAllThisFileTypeMenuItem.Text = ResourceStrings.DecodeString(-1519602267)
        '
        'ToolbarSeparator7
        '
        Me.ToolbarSeparator7.Name = ResourceStrings.DecodeString(-1519602233)
        Me.ToolbarSeparator7.Size = New Size(223, 6)
        '
        'UnmarkAllInFolderMenuItem
        '
        Me.UnmarkAllInFolderMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602184)), Image)
        Me.UnmarkAllInFolderMenuItem.Name = ResourceStrings.DecodeString(-1519602635)
        Me.UnmarkAllInFolderMenuItem.Size = New Size(226, 22)
        Me.UnmarkAllInFolderMenuItem.Text = ResourceStrings.DecodeString(-1519602600)
        '
        'UnmarkAllInFolderTreeMenuItem
        '
        Me.UnmarkAllInFolderTreeMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602566)), Image)
        Me.UnmarkAllInFolderTreeMenuItem.Name = ResourceStrings.DecodeString(-1519602509)
        Me.UnmarkAllInFolderTreeMenuItem.Size = New Size(226, 22)
        Me.UnmarkAllInFolderTreeMenuItem.Text = ResourceStrings.DecodeString(-1519602494)
        '
        'UnmarkTheseFilesGroupMenuItem
        '
        Me.UnmarkTheseFilesGroupMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602453)), Image)
        Me.UnmarkTheseFilesGroupMenuItem.Name = ResourceStrings.DecodeString(-1519600860)
        Me.UnmarkTheseFilesGroupMenuItem.Size = New Size(226, 22)
        Me.UnmarkTheseFilesGroupMenuItem.Text = ResourceStrings.DecodeString(-1519600821)
        '
        'ToolbarSeparator16
        '
        Me.ToolbarSeparator16.Name = ResourceStrings.DecodeString(-1519600790)
        Me.ToolbarSeparator16.Size = New Size(223, 6)
        '
        'UnmarkAllMenuItem
        '
        Me.UnmarkAllMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519600753)), Image)
        Me.UnmarkAllMenuItem.Name = ResourceStrings.DecodeString(-1519600684)
        Me.UnmarkAllMenuItem.Size = New Size(226, 22)
        Me.UnmarkAllMenuItem.Text = ResourceStrings.DecodeString(-1519600649)
        '
        'MarkAllFileTypeMenuItem
        '
        Me.MarkAllFileTypeMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519600672)), Image)
        Me.MarkAllFileTypeMenuItem.Name = ResourceStrings.DecodeString(-1519601097)
        Me.MarkAllFileTypeMenuItem.Size = New Size(213, 22)
        Me.MarkAllFileTypeMenuItem.Text = ResourceStrings.DecodeString(-1519601060)
        '
        'ToolbarSeparator6
        '
        Me.ToolbarSeparator6.Name = ResourceStrings.DecodeString(-1519601028)
        Me.ToolbarSeparator6.Size = New Size(210, 6)
        '
        'MarkAllInFolderMenuItem
        '
        Me.MarkAllInFolderMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601007)), Image)
        Me.MarkAllInFolderMenuItem.Name = ResourceStrings.DecodeString(-1519600992)
        Me.MarkAllInFolderMenuItem.Size = New Size(213, 22)
        Me.MarkAllInFolderMenuItem.Text = ResourceStrings.DecodeString(-1519600907)
        '
        'MarkAllInFolderTreeMenuItem
        '
        Me.MarkAllInFolderTreeMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601387)), Image)
        Me.MarkAllInFolderTreeMenuItem.Name = ResourceStrings.DecodeString(-1519601376)
        Me.MarkAllInFolderTreeMenuItem.Size = New Size(213, 22)
        Me.MarkAllInFolderTreeMenuItem.Text = ResourceStrings.DecodeString(-1519601295)
        '
        'ToolbarSeparator15
        '
        Me.ToolbarSeparator15.Name = ResourceStrings.DecodeString(-1519601252)
        Me.ToolbarSeparator15.Size = New Size(210, 6)
        '
        'MarkTheseFilesGroupMenuItem
        '
        Me.MarkTheseFilesGroupMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601231)), Image)
        Me.MarkTheseFilesGroupMenuItem.Name = ResourceStrings.DecodeString(-1519601216)
        Me.MarkTheseFilesGroupMenuItem.Size = New Size(213, 22)
        Me.MarkTheseFilesGroupMenuItem.Text = ResourceStrings.DecodeString(-1519601643)
        '
        'ToolbarSeparator14
        '
        Me.ToolbarSeparator14.Name = ResourceStrings.DecodeString(-1519601611)
        Me.ToolbarSeparator14.Size = New Size(210, 6)
        '
        'ToolbarSeparator8
        '
        Me.ToolbarSeparator8.Name = ResourceStrings.DecodeString(-1519601618)
        Me.ToolbarSeparator8.Size = New Size(210, 6)
        '
        'RemoveMenuItem
        '
        Me.RemoveMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.RemoveMarkedFilesMenuItem, Me.ToolbarSeparator9, Me.RemoveThisFileFromListMenuItem, Me.RemoveThisFileTypeFromListMenuItem, Me.ToolbarSeparator10, Me.RemoveAllFilesInFolderMenuItem, Me.RemoveAllFilesInFolderTreeMenuItem})
        Me.RemoveMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601597)), Image)
        Me.RemoveMenuItem.Name = ResourceStrings.DecodeString(-1519601553)
        Me.RemoveMenuItem.Size = New Size(213, 22)
        Me.RemoveMenuItem.Text = ResourceStrings.DecodeString(-1519601523)
        '
        'RemoveMarkedFilesMenuItem
        '
        Me.RemoveMarkedFilesMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601478)), Image)
        Me.RemoveMarkedFilesMenuItem.Name = ResourceStrings.DecodeString(-1519601461)
        Me.RemoveMarkedFilesMenuItem.Size = New Size(248, 22)
        Me.RemoveMarkedFilesMenuItem.Text = ResourceStrings.DecodeString(-1519599854)
        '
        'ToolbarSeparator9
        '
        Me.ToolbarSeparator9.Name = ResourceStrings.DecodeString(-1519599818)
        Me.ToolbarSeparator9.Size = New Size(245, 6)
        '
        'RemoveThisFileFromListMenuItem
        '
        Me.RemoveThisFileFromListMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519599829)), Image)
        Me.RemoveThisFileFromListMenuItem.Name = ResourceStrings.DecodeString(-1519599769)
        Me.RemoveThisFileFromListMenuItem.Size = New Size(248, 22)
        Me.RemoveThisFileFromListMenuItem.Text = ResourceStrings.DecodeString(-1519599691)
        '
        'RemoveThisFileTypeFromListMenuItem
        '
        Me.RemoveThisFileTypeFromListMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519599710)), Image)
        Me.RemoveThisFileTypeFromListMenuItem.Name = ResourceStrings.DecodeString(-1519599622)
        Me.RemoveThisFileTypeFromListMenuItem.Size = New Size(248, 22)
        Me.RemoveThisFileTypeFromListMenuItem.Text = ResourceStrings.DecodeString(-1519600076)
        '
        'ToolbarSeparator10
        '
        Me.ToolbarSeparator10.Name = ResourceStrings.DecodeString(-1519600044)
        Me.ToolbarSeparator10.Size = New Size(245, 6)
        '
        'RemoveAllFilesInFolderMenuItem
        '
        Me.RemoveAllFilesInFolderMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519600055)), Image)
        Me.RemoveAllFilesInFolderMenuItem.Name = ResourceStrings.DecodeString(-1519599999)
        Me.RemoveAllFilesInFolderMenuItem.Size = New Size(248, 22)
        Me.RemoveAllFilesInFolderMenuItem.Text = ResourceStrings.DecodeString(-1519599917)
        '
        'RemoveAllFilesInFolderTreeMenuItem
        '
        Me.RemoveAllFilesInFolderTreeMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519599879)), Image)
        Me.RemoveAllFilesInFolderTreeMenuItem.Name = ResourceStrings.DecodeString(-1519600323)
        Me.RemoveAllFilesInFolderTreeMenuItem.Size = New Size(248, 22)
        Me.RemoveAllFilesInFolderTreeMenuItem.Text = ResourceStrings.DecodeString(-1519600309)
        '
        'ListImages
        '
        Me.ListImages.ImageStream = CType(resources.GetObject(ResourceStrings.DecodeString(-1519600228)), ImageListStreamer)
        ' The list's art is missing: blank placeholders stand in for its images.
        Me.ListImages.Images.AddRange(Enumerable.Repeat(Of Image)(New Bitmap(16, 16), 2).ToArray())
        Me.ListImages.TransparentColor = Color.Transparent
        Me.ListImages.Images.SetKeyName(0, ResourceStrings.DecodeString(-1519600194))
        Me.ListImages.Images.SetKeyName(1, ResourceStrings.DecodeString(-1519600169))
        '
        'ToolTipHelper
        '
        Me.ToolTipHelper.AutomaticDelay = 200
        Me.ToolTipHelper.AutoPopDelay = 4000
        Me.ToolTipHelper.BackColor = Color.Khaki
        Me.ToolTipHelper.InitialDelay = 200
        Me.ToolTipHelper.ReshowDelay = 40
        '
        'ContentPanel2
        '
        Me.ContentPanel2.BackColor = Color.FromArgb(5, 32, 75)
        Me.ContentPanel2.BackgroundImageLayout = ImageLayout.Stretch
        Me.ContentPanel2.Controls.Add(Me.StatusStripBar)
        Me.ContentPanel2.Dock = DockStyle.Bottom
        Me.ContentPanel2.Location = New Point(2, 625)
        Me.ContentPanel2.Name = ResourceStrings.DecodeString(-1519600190)
        Me.ContentPanel2.Size = New Size(896, 23)
        Me.ContentPanel2.TabIndex = 1
        '
        'StatusStripBar
        '
        Me.StatusStripBar.AutoSize = False
        Me.StatusStripBar.BackColor = Color.Transparent
        Me.StatusStripBar.Items.AddRange(New ToolStripItem() {Me.StatusLabel, Me.OptionsDropDown, Me.EscCancelMessageLabel, Me.StatusLabelOne, Me.VersionLabel, Me.VersionStatusLabel})
        Me.StatusStripBar.Location = New Point(0, 0)
        Me.StatusStripBar.Name = ResourceStrings.DecodeString(-1519600131)
        Me.StatusStripBar.Size = New Size(896, 23)
        Me.StatusStripBar.SizingGrip = False
        Me.StatusStripBar.Stretch = False
        Me.StatusStripBar.TabIndex = 0
        Me.StatusStripBar.Text = ResourceStrings.DecodeString(-1519600131)
        '
        'StatusLabel
        '
        Me.StatusLabel.ForeColor = Color.White
        Me.StatusLabel.LinkColor = Color.Yellow
        Me.StatusLabel.Name = ResourceStrings.DecodeString(-1519600146)
        Me.StatusLabel.Padding = New Padding(10, 0, 0, 0)
        Me.StatusLabel.Size = New Size(10, 18)
        '
        'OptionsDropDown
        '
        Me.OptionsDropDown.BackColor = Color.LimeGreen
        Me.OptionsDropDown.DisplayStyle = ToolStripItemDisplayStyle.Text
        Me.OptionsDropDown.DropDownItems.AddRange(New ToolStripItem() {Me.MenuItem24, Me.MenuItem25})
        Me.OptionsDropDown.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519600636)), Image)
        Me.OptionsDropDown.ImageTransparentColor = Color.Magenta
        Me.OptionsDropDown.Name = ResourceStrings.DecodeString(-1519600581)
        Me.OptionsDropDown.Padding = New Padding(30, 0, 0, 0)
        Me.OptionsDropDown.Size = New Size(118, 21)
        Me.OptionsDropDown.Text = ResourceStrings.DecodeString(-1519600560)
        '
        'MenuItem24
        '
        Me.MenuItem24.Name = ResourceStrings.DecodeString(-1519600563)
        Me.MenuItem24.Size = New Size(167, 22)
        Me.MenuItem24.Text = ResourceStrings.DecodeString(-1519600517)
        '
        'MenuItem25
        '
        Me.MenuItem25.Name = ResourceStrings.DecodeString(-1519600493)
        Me.MenuItem25.Size = New Size(167, 22)
        Me.MenuItem25.Text = ResourceStrings.DecodeString(-1519600499)
        '
        'EscCancelMessageLabel
        '
        Me.EscCancelMessageLabel.ForeColor = Color.White
        Me.EscCancelMessageLabel.Name = ResourceStrings.DecodeString(-1519600451)
        Me.EscCancelMessageLabel.Size = New Size(633, 18)
        Me.EscCancelMessageLabel.Spring = True
        Me.EscCancelMessageLabel.Text = ResourceStrings.DecodeString(-1519600426)
        '
        'StatusLabelOne
        '
        Me.StatusLabelOne.Font = New Font(ResourceStrings.DecodeString(-1519600424), 8.0!, FontStyle.Italic)
        Me.StatusLabelOne.ForeColor = Color.WhiteSmoke
        Me.StatusLabelOne.Name = ResourceStrings.DecodeString(-1519600439)
        Me.StatusLabelOne.Size = New Size(0, 18)
        '
        'HelpMenu
        '
        Me.HelpMenu.Items.AddRange(New ToolStripItem() {Me.HelpMenuItem, Me.ToolbarSeparatorEight, Me.CheckForUpdateMenuItem, Me.ToolbarSeparatorFive, Me.MenuItem28, Me.MenuItem29, Me.ToolbarSeparatorSeven, Me.AboutMenuItem})
        Me.HelpMenu.Name = ResourceStrings.DecodeString(-1519600403)
        Me.HelpMenu.Size = New Size(174, 132)
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Name = ResourceStrings.DecodeString(-1519607021)
        Me.HelpMenuItem.Size = New Size(173, 22)
        Me.HelpMenuItem.Text = ResourceStrings.DecodeString(-1519607039)
        '
        'ToolbarSeparatorEight
        '
        Me.ToolbarSeparatorEight.Name = ResourceStrings.DecodeString(-1519607030)
        Me.ToolbarSeparatorEight.Size = New Size(170, 6)
        '
        'CheckForUpdateMenuItem
        '
        Me.CheckForUpdateMenuItem.Name = ResourceStrings.DecodeString(-1519606996)
        Me.CheckForUpdateMenuItem.Size = New Size(173, 22)
        Me.CheckForUpdateMenuItem.Text = ResourceStrings.DecodeString(-1519606972)
        '
        'ToolbarSeparatorFive
        '
        Me.ToolbarSeparatorFive.Name = ResourceStrings.DecodeString(-1519606916)
        Me.ToolbarSeparatorFive.Size = New Size(170, 6)
        '
        'MenuItem28
        '
        Me.MenuItem28.Name = ResourceStrings.DecodeString(-1519606890)
        Me.MenuItem28.Size = New Size(173, 22)
        Me.MenuItem28.Text = ResourceStrings.DecodeString(-1519600499)
        '
        'MenuItem29
        '
        Me.MenuItem29.Name = ResourceStrings.DecodeString(-1519606906)
        Me.MenuItem29.Size = New Size(173, 22)
        Me.MenuItem29.Text = ResourceStrings.DecodeString(-1519600517)
        '
        'ToolbarSeparatorSeven
        '
        Me.ToolbarSeparatorSeven.Name = ResourceStrings.DecodeString(-1519606851)
        Me.ToolbarSeparatorSeven.Size = New Size(170, 6)
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Name = ResourceStrings.DecodeString(-1519606825)
        Me.AboutMenuItem.Size = New Size(173, 22)
        Me.AboutMenuItem.Text = ResourceStrings.DecodeString(-1519606844)
        '
        'DuplicateSelectionMenu
        '
        Me.DuplicateSelectionMenu.Items.AddRange(New ToolStripItem() {Me.UsingCreationDateMenuItem, Me.UsingModifyDateMenuItem, Me.ToolbarSeparatorNine, Me.ReverseSelectionMenuItem, Me.UnselectAllMenuItem})
        Me.DuplicateSelectionMenu.Name = ResourceStrings.DecodeString(-1519606840)
        Me.DuplicateSelectionMenu.Size = New Size(214, 254)
        '
        'UsingCreationDateMenuItem
        '
        Me.UsingCreationDateMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.KeepOldestFilesMenuItem, Me.KeepNewestFilesMenuItem})
        Me.UsingCreationDateMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519606801)), Image)
        Me.UsingCreationDateMenuItem.Name = ResourceStrings.DecodeString(-1519607236)
        Me.UsingCreationDateMenuItem.Size = New Size(213, 22)
        Me.UsingCreationDateMenuItem.Text = ResourceStrings.DecodeString(-1519607225)
        '
        'KeepOldestFilesMenuItem
        '
        Me.KeepOldestFilesMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607194)), Image)
        Me.KeepOldestFilesMenuItem.Name = ResourceStrings.DecodeString(-1519607115)
        Me.KeepOldestFilesMenuItem.Size = New Size(168, 22)
        Me.KeepOldestFilesMenuItem.Text = ResourceStrings.DecodeString(-1519607086)
        '
        'KeepNewestFilesMenuItem
        '
        Me.KeepNewestFilesMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607094)), Image)
        Me.KeepNewestFilesMenuItem.Name = ResourceStrings.DecodeString(-1519607527)
        Me.KeepNewestFilesMenuItem.Size = New Size(168, 22)
        Me.KeepNewestFilesMenuItem.Text = ResourceStrings.DecodeString(-1519607514)
        '
        'UsingModifyDateMenuItem
        '
        Me.UsingModifyDateMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.KeepOldestModifiedFilesMenuItem, Me.KeepNewestModifiedFilesMenuItem})
        Me.UsingModifyDateMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607458)), Image)
        Me.UsingModifyDateMenuItem.Name = ResourceStrings.DecodeString(-1519607443)
        Me.UsingModifyDateMenuItem.Size = New Size(213, 22)
        Me.UsingModifyDateMenuItem.Text = ResourceStrings.DecodeString(-1519607414)
        '
        'KeepOldestModifiedFilesMenuItem
        '
        Me.KeepOldestModifiedFilesMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607381)), Image)
        Me.KeepOldestModifiedFilesMenuItem.Name = ResourceStrings.DecodeString(-1519607303)
        Me.KeepOldestModifiedFilesMenuItem.Size = New Size(168, 22)
        Me.KeepOldestModifiedFilesMenuItem.Text = ResourceStrings.DecodeString(-1519607086)
        '
        'KeepNewestModifiedFilesMenuItem
        '
        Me.KeepNewestModifiedFilesMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607807)), Image)
        Me.KeepNewestModifiedFilesMenuItem.Name = ResourceStrings.DecodeString(-1519607721)
        Me.KeepNewestModifiedFilesMenuItem.Size = New Size(168, 22)
        Me.KeepNewestModifiedFilesMenuItem.Text = ResourceStrings.DecodeString(-1519607514)
        '
        'ToolbarSeparatorNine
        '
        Me.ToolbarSeparatorNine.Name = ResourceStrings.DecodeString(-1519607681)
        Me.ToolbarSeparatorNine.Size = New Size(210, 6)
        '
        'ReverseSelectionMenuItem
        '
        Me.ReverseSelectionMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607663)), Image)
        Me.ReverseSelectionMenuItem.Name = ResourceStrings.DecodeString(-1519607641)
        Me.ReverseSelectionMenuItem.Size = New Size(213, 22)
        Me.ReverseSelectionMenuItem.Text = ResourceStrings.DecodeString(-1519607601)
        '
        'UnselectAllMenuItem
        '
        Me.UnselectAllMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607577)), Image)
        Me.UnselectAllMenuItem.Name = ResourceStrings.DecodeString(-1519606002)
        Me.UnselectAllMenuItem.Size = New Size(213, 22)
        Me.UnselectAllMenuItem.Text = ResourceStrings.DecodeString(-1519605973)
        '
        'ImportExportListMenu
        '
        Me.ImportExportListMenu.Items.AddRange(New ToolStripItem() {Me.ClearMenuItem, Me.ExportMenuItem})
        Me.ImportExportListMenu.Name = ResourceStrings.DecodeString(-1519605948)
        Me.ImportExportListMenu.Size = New Size(174, 48)
        '
        'ClearMenuItem
        '
        Me.ClearMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605915)), Image)
        Me.ClearMenuItem.Name = ResourceStrings.DecodeString(-1519605877)
        Me.ClearMenuItem.Size = New Size(173, 22)
        Me.ClearMenuItem.Text = ResourceStrings.DecodeString(-1519605805)
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605814)), Image)
        Me.ExportMenuItem.Name = ResourceStrings.DecodeString(-1519606248)
        Me.ExportMenuItem.Size = New Size(173, 22)
        Me.ExportMenuItem.Text = ResourceStrings.DecodeString(-1519606240)
        '
        'OptionsHostPanel
        '
        Me.OptionsHostPanel.BackColor = Color.Transparent
        Me.OptionsHostPanel.Controls.Add(Me.ScanSwitchTabs)
        Me.OptionsHostPanel.Dock = DockStyle.Fill
        Me.OptionsHostPanel.Location = New Point(2, 86)
        Me.OptionsHostPanel.Name = ResourceStrings.DecodeString(-1519606181)
        Me.OptionsHostPanel.Size = New Size(896, 539)
        Me.OptionsHostPanel.TabIndex = 0
        '
        'VersionLabel
        '
        Me.VersionLabel.ForeColor = Color.White
        Me.VersionLabel.Name = ResourceStrings.DecodeString(-1519606200)
        Me.VersionLabel.Size = New Size(58, 18)
        Me.VersionLabel.Text = ResourceStrings.DecodeString(-1519606164)
        '
        'VersionStatusLabel
        '
        Me.VersionStatusLabel.DisplayStyle = ToolStripItemDisplayStyle.Text
        Me.VersionStatusLabel.ForeColor = Color.White
        Me.VersionStatusLabel.Margin = New Padding(0)
        Me.VersionStatusLabel.Name = ResourceStrings.DecodeString(-1519606114)
        Me.VersionStatusLabel.Size = New Size(31, 23)
        Me.VersionStatusLabel.Text = ResourceStrings.DecodeString(-1519606132)
        Me.VersionStatusLabel.TextAlign = ContentAlignment.MiddleRight
        '
        'ScanSwitchTabs
        '
        Me.ScanSwitchTabs.Controls.Add(Me.ScanSettingsPage)
        Me.ScanSwitchTabs.Controls.Add(Me.ScanProgressPage)
        Me.ScanSwitchTabs.Controls.Add(Me.ResolveDuplicatesPage)
        Me.ScanSwitchTabs.Dock = DockStyle.Fill
        Me.ScanSwitchTabs.ItemSize = New Size(77, 1)
        Me.ScanSwitchTabs.Location = New Point(0, 0)
        Me.ScanSwitchTabs.Name = ResourceStrings.DecodeString(-1519606096)
        Me.ScanSwitchTabs.Padding = New Point(15, 5)
        Me.ScanSwitchTabs.SelectedIndex = 0
        Me.ScanSwitchTabs.Size = New Size(896, 539)
        Me.ScanSwitchTabs.TabIndex = 0
        '
        'ScanSettingsPage
        '
        Me.ScanSettingsPage.Controls.Add(Me.ScanFiltersPanel)
        Me.ScanSettingsPage.Controls.Add(Me.ScanTypePanel)
        Me.ScanSettingsPage.Controls.Add(Me.FoldersPanel)
        Me.ScanSettingsPage.Controls.Add(Me.ToolsPanel)
        Me.ScanSettingsPage.Location = New Point(4, 5)
        Me.ScanSettingsPage.Name = ResourceStrings.DecodeString(-1519606098)
        Me.ScanSettingsPage.Padding = New Padding(5, 0, 5, 0)
        Me.ScanSettingsPage.Size = New Size(888, 530)
        Me.ScanSettingsPage.TabIndex = 0
        Me.ScanSettingsPage.Text = ResourceStrings.DecodeString(-1519615442)
        Me.ScanSettingsPage.UseVisualStyleBackColor = True
        '
        'ScanFiltersPanel
        '
        Me.ScanFiltersPanel.Controls.Add(Me.FirstGroupBox)
        Me.ScanFiltersPanel.Dock = DockStyle.Fill
        Me.ScanFiltersPanel.Location = New Point(5, 323)
        Me.ScanFiltersPanel.Name = ResourceStrings.DecodeString(-1519606074)
        Me.ScanFiltersPanel.Padding = New Padding(5, 5, 3, 5)
        Me.ScanFiltersPanel.Size = New Size(878, 207)
        Me.ScanFiltersPanel.TabIndex = 3
        '
        'FirstGroupBox
        '
        Me.FirstGroupBox.Controls.Add(Me.HeaderBarPanel)
        Me.FirstGroupBox.Controls.Add(Me.FileTypesPanel)
        Me.FirstGroupBox.Dock = DockStyle.Fill
        Me.FirstGroupBox.Location = New Point(5, 5)
        Me.FirstGroupBox.Name = ResourceStrings.DecodeString(-1519608988)
        Me.FirstGroupBox.Padding = New Padding(8, 3, 8, 3)
        Me.FirstGroupBox.Size = New Size(870, 197)
        Me.FirstGroupBox.TabIndex = 64
        Me.FirstGroupBox.TabStop = False
        '
        'HeaderBarPanel
        '
        Me.HeaderBarPanel.Controls.Add(Me.FilterStatusLabel)
        Me.HeaderBarPanel.Controls.Add(Me.StatusBubblePicture)
        Me.HeaderBarPanel.Controls.Add(Me.StartScanButton)
        Me.HeaderBarPanel.Dock = DockStyle.Fill
        Me.HeaderBarPanel.Location = New Point(8, 16)
        Me.HeaderBarPanel.Name = ResourceStrings.DecodeString(-1519606017)
        Me.HeaderBarPanel.Size = New Size(854, 79)
        Me.HeaderBarPanel.TabIndex = 0
        '
        'FilterStatusLabel
        '
        Me.FilterStatusLabel.AutoSize = True
        Me.FilterStatusLabel.Font = New Font(ResourceStrings.DecodeString(-1519606046), 14.0!)
        Me.FilterStatusLabel.ForeColor = Color.DarkGray
        Me.FilterStatusLabel.Location = New Point(409, 17)
        Me.FilterStatusLabel.Name = ResourceStrings.DecodeString(-1519606497)
        Me.FilterStatusLabel.Size = New Size(112, 23)
        Me.FilterStatusLabel.TabIndex = 1
        Me.FilterStatusLabel.Text = ResourceStrings.DecodeString(-1519606476)
        '
        'StatusBubblePicture
        '
        Me.StatusBubblePicture.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519606483)), Image)
        Me.StatusBubblePicture.BackgroundImageLayout = ImageLayout.Stretch
        Me.StatusBubblePicture.Location = New Point(375, 19)
        Me.StatusBubblePicture.Name = ResourceStrings.DecodeString(-1519606453)
        Me.StatusBubblePicture.Size = New Size(26, 41)
        Me.StatusBubblePicture.TabIndex = 63
        Me.StatusBubblePicture.TabStop = False
        '
        'StartScanButton
        '
        Me.StartScanButton.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
        Me.StartScanButton.BackColor = Color.FromArgb(32, 65, 116)
        Me.StartScanButton.Cursor = Cursors.Hand
        Me.StartScanButton.FlatAppearance.BorderColor = Color.FromArgb(203, 198, 214)
        Me.StartScanButton.FlatAppearance.BorderSize = 0
        Me.StartScanButton.FlatAppearance.MouseDownBackColor = Color.FromArgb(203, 198, 214)
        Me.StartScanButton.FlatAppearance.MouseOverBackColor = Color.Blue
        Me.StartScanButton.Font = New Font(ResourceStrings.DecodeString(-1519606431), 20.25!, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.StartScanButton.ForeColor = Color.White
        Me.StartScanButton.Location = New Point(3, 2)
        Me.StartScanButton.Name = ResourceStrings.DecodeString(-1519606369)
        Me.StartScanButton.Size = New Size(312, 74)
        Me.StartScanButton.TabIndex = 0
        Me.StartScanButton.Text = ResourceStrings.DecodeString(-1519606389)
        Me.StartScanButton.UseVisualStyleBackColor = False
        '
        'FileTypesPanel
        '
        Me.FileTypesPanel.Controls.Add(Me.SecondGroupBox)
        Me.FileTypesPanel.Dock = DockStyle.Bottom
        Me.FileTypesPanel.Location = New Point(8, 95)
        Me.FileTypesPanel.Margin = New Padding(1)
        Me.FileTypesPanel.Name = ResourceStrings.DecodeString(-1519606342)
        Me.FileTypesPanel.Padding = New Padding(3)
        Me.FileTypesPanel.Size = New Size(854, 99)
        Me.FileTypesPanel.TabIndex = 1
        '
        'SecondGroupBox
        '
        Me.SecondGroupBox.BackColor = Color.Transparent
        Me.SecondGroupBox.Controls.Add(Me.HeaderLabelTwo)
        Me.SecondGroupBox.Controls.Add(Me.HeaderLabelOne)
        Me.SecondGroupBox.Controls.Add(Me.EditExcludedFileTypesButton)
        Me.SecondGroupBox.Controls.Add(Me.EditIncludedFileTypesButton)
        Me.SecondGroupBox.Controls.Add(Me.IncludedFileTypesTextBox)
        Me.SecondGroupBox.Controls.Add(Me.ExcludedFileTypesTextBox)
        Me.SecondGroupBox.Controls.Add(Me.ScanFileSizeCheckBox)
        Me.SecondGroupBox.Controls.Add(Me.ScanFileDatesCheckBox)
        Me.SecondGroupBox.Dock = DockStyle.Fill
        Me.SecondGroupBox.Font = New Font(ResourceStrings.DecodeString(-1519606359), 12.0!)
        Me.SecondGroupBox.ForeColor = Color.Black
        Me.SecondGroupBox.Location = New Point(3, 3)
        Me.SecondGroupBox.Name = ResourceStrings.DecodeString(-1519609268)
        Me.SecondGroupBox.Size = New Size(848, 93)
        Me.SecondGroupBox.TabIndex = 6
        Me.SecondGroupBox.TabStop = False
        '
        'HeaderLabelTwo
        '
        Me.HeaderLabelTwo.AutoSize = True
        Me.HeaderLabelTwo.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.HeaderLabelTwo.ImeMode = ImeMode.NoControl
        Me.HeaderLabelTwo.Location = New Point(4, 62)
        Me.HeaderLabelTwo.Name = ResourceStrings.DecodeString(-1519614188)
        Me.HeaderLabelTwo.Size = New Size(98, 14)
        Me.HeaderLabelTwo.TabIndex = 3
        Me.HeaderLabelTwo.Text = ResourceStrings.DecodeString(-1519606308)
        '
        'HeaderLabelOne
        '
        Me.HeaderLabelOne.AutoSize = True
        Me.HeaderLabelOne.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.HeaderLabelOne.ImeMode = ImeMode.NoControl
        Me.HeaderLabelOne.Location = New Point(7, 33)
        Me.HeaderLabelOne.Name = ResourceStrings.DecodeString(-1519613913)
        Me.HeaderLabelOne.Size = New Size(94, 14)
        Me.HeaderLabelOne.TabIndex = 0
        Me.HeaderLabelOne.Text = ResourceStrings.DecodeString(-1519606282)
        '
        'EditExcludedFileTypesButton
        '
        Me.EditExcludedFileTypesButton.Cursor = Cursors.Hand
        Me.EditExcludedFileTypesButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!, FontStyle.Bold)
        Me.EditExcludedFileTypesButton.ImeMode = ImeMode.NoControl
        Me.EditExcludedFileTypesButton.Location = New Point(109, 62)
        Me.EditExcludedFileTypesButton.Name = ResourceStrings.DecodeString(-1519606296)
        Me.EditExcludedFileTypesButton.Size = New Size(20, 20)
        Me.EditExcludedFileTypesButton.TabIndex = 4
        Me.EditExcludedFileTypesButton.Text = ResourceStrings.DecodeString(-1519608748)
        Me.EditExcludedFileTypesButton.UseVisualStyleBackColor = True
        '
        'EditIncludedFileTypesButton
        '
        Me.EditIncludedFileTypesButton.Cursor = Cursors.Hand
        Me.EditIncludedFileTypesButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!, FontStyle.Bold)
        Me.EditIncludedFileTypesButton.ImeMode = ImeMode.NoControl
        Me.EditIncludedFileTypesButton.Location = New Point(109, 30)
        Me.EditIncludedFileTypesButton.Name = ResourceStrings.DecodeString(-1519606776)
        Me.EditIncludedFileTypesButton.Size = New Size(20, 20)
        Me.EditIncludedFileTypesButton.TabIndex = 1
        Me.EditIncludedFileTypesButton.Text = ResourceStrings.DecodeString(-1519608748)
        Me.EditIncludedFileTypesButton.UseVisualStyleBackColor = True
        '
        'IncludedFileTypesTextBox
        '
        Me.IncludedFileTypesTextBox.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.IncludedFileTypesTextBox.Location = New Point(131, 30)
        Me.IncludedFileTypesTextBox.Name = ResourceStrings.DecodeString(-1519606744)
        Me.IncludedFileTypesTextBox.Size = New Size(284, 20)
        Me.IncludedFileTypesTextBox.TabIndex = 2
        '
        'ExcludedFileTypesTextBox
        '
        Me.ExcludedFileTypesTextBox.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.ExcludedFileTypesTextBox.Location = New Point(131, 62)
        Me.ExcludedFileTypesTextBox.Name = ResourceStrings.DecodeString(-1519606708)
        Me.ExcludedFileTypesTextBox.Size = New Size(284, 20)
        Me.ExcludedFileTypesTextBox.TabIndex = 5
        '
        'ScanFileSizeCheckBox
        '
        Me.ScanFileSizeCheckBox.SetDrawBorder(False)
        Me.ScanFileSizeCheckBox.Controls.Add(Me.FileSizeToNumeric)
        Me.ScanFileSizeCheckBox.Controls.Add(Me.FileSizeFromCombo)
        Me.ScanFileSizeCheckBox.Controls.Add(Me.FileSizeToCombo)
        Me.ScanFileSizeCheckBox.Controls.Add(Me.FileSizeFromNumeric)
        Me.ScanFileSizeCheckBox.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.ScanFileSizeCheckBox.Location = New Point(421, 16)
        Me.ScanFileSizeCheckBox.Margin = New Padding(5)
        Me.ScanFileSizeCheckBox.Name = ResourceStrings.DecodeString(-1519606688)
        Me.ScanFileSizeCheckBox.Padding = New Padding(5)
        Me.ScanFileSizeCheckBox.Size = New Size(159, 69)
        Me.ScanFileSizeCheckBox.TabIndex = 0
        Me.ScanFileSizeCheckBox.TabStop = False
        Me.ScanFileSizeCheckBox.Text = ResourceStrings.DecodeString(-1519606632)
        '
        'FileSizeToNumeric
        '
        Me.FileSizeToNumeric.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.FileSizeToNumeric.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.FileSizeToNumeric.Location = New Point(23, 44)
        Me.FileSizeToNumeric.Maximum = New Decimal(New Integer() {-1981284352, -1966660860, 0, 0})
        Me.FileSizeToNumeric.Name = ResourceStrings.DecodeString(-1519606602)
        Me.FileSizeToNumeric.Size = New Size(66, 20)
        Me.FileSizeToNumeric.TabIndex = 2
        Me.FileSizeToNumeric.TextAlign = HorizontalAlignment.Center
        '
        'FileSizeFromCombo
        '
        Me.FileSizeFromCombo.DropDownStyle = ComboBoxStyle.DropDownList
        Me.FileSizeFromCombo.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.FileSizeFromCombo.FormattingEnabled = True
        Me.FileSizeFromCombo.Location = New Point(112, 17)
        Me.FileSizeFromCombo.Name = ResourceStrings.DecodeString(-1519606611)
        Me.FileSizeFromCombo.Size = New Size(44, 22)
        Me.FileSizeFromCombo.TabIndex = 1
        '
        'FileSizeToCombo
        '
        Me.FileSizeToCombo.DropDownStyle = ComboBoxStyle.DropDownList
        Me.FileSizeToCombo.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.FileSizeToCombo.FormattingEnabled = True
        Me.FileSizeToCombo.Location = New Point(112, 42)
        Me.FileSizeToCombo.Name = ResourceStrings.DecodeString(-1519606566)
        Me.FileSizeToCombo.Size = New Size(44, 22)
        Me.FileSizeToCombo.TabIndex = 3
        '
        'FileSizeFromNumeric
        '
        Me.FileSizeFromNumeric.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.FileSizeFromNumeric.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.FileSizeFromNumeric.Location = New Point(23, 18)
        Me.FileSizeFromNumeric.Name = ResourceStrings.DecodeString(-1519606543)
        Me.FileSizeFromNumeric.Size = New Size(66, 20)
        Me.FileSizeFromNumeric.TabIndex = 0
        Me.FileSizeFromNumeric.TextAlign = HorizontalAlignment.Center
        '
        'ScanFileDatesCheckBox
        '
        Me.ScanFileDatesCheckBox.SetDrawBorder(False)
        Me.ScanFileDatesCheckBox.Controls.Add(Me.ByCreateDateRadio)
        Me.ScanFileDatesCheckBox.Controls.Add(Me.FileDateToPicker)
        Me.ScanFileDatesCheckBox.Controls.Add(Me.DateLabelFour)
        Me.ScanFileDatesCheckBox.Controls.Add(Me.FileDateFromPicker)
        Me.ScanFileDatesCheckBox.Controls.Add(Me.ByModifyDateRadio)
        Me.ScanFileDatesCheckBox.Controls.Add(Me.DateLabelThree)
        Me.ScanFileDatesCheckBox.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.ScanFileDatesCheckBox.Location = New Point(588, 16)
        Me.ScanFileDatesCheckBox.Name = ResourceStrings.DecodeString(-1519606546)
        Me.ScanFileDatesCheckBox.Padding = New Padding(5)
        Me.ScanFileDatesCheckBox.Size = New Size(257, 69)
        Me.ScanFileDatesCheckBox.TabIndex = 0
        Me.ScanFileDatesCheckBox.TabStop = False
        Me.ScanFileDatesCheckBox.Text = ResourceStrings.DecodeString(-1519604991)
        '
        'ByCreateDateRadio
        '
        Me.ByCreateDateRadio.AutoSize = True
        Me.ByCreateDateRadio.Checked = True
        Me.ByCreateDateRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.ByCreateDateRadio.ImeMode = ImeMode.NoControl
        Me.ByCreateDateRadio.Location = New Point(8, 23)
        Me.ByCreateDateRadio.Name = ResourceStrings.DecodeString(-1519604929)
        Me.ByCreateDateRadio.Size = New Size(88, 18)
        Me.ByCreateDateRadio.TabIndex = 1
        Me.ByCreateDateRadio.TabStop = True
        Me.ByCreateDateRadio.Text = ResourceStrings.DecodeString(-1519604907)
        Me.ByCreateDateRadio.UseVisualStyleBackColor = True
        '
        'FileDateToPicker
        '
        Me.FileDateToPicker.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.FileDateToPicker.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.FileDateToPicker.Format = DateTimePickerFormat.[Short]
        Me.FileDateToPicker.Location = New Point(156, 46)
        Me.FileDateToPicker.Name = ResourceStrings.DecodeString(-1519604922)
        Me.FileDateToPicker.Size = New Size(93, 20)
        Me.FileDateToPicker.TabIndex = 5
        '
        'DateLabelFour
        '
        Me.DateLabelFour.AutoSize = True
        Me.DateLabelFour.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.DateLabelFour.ImeMode = ImeMode.NoControl
        Me.DateLabelFour.Location = New Point(128, 48)
        Me.DateLabelFour.Name = ResourceStrings.DecodeString(-1519609164)
        Me.DateLabelFour.Size = New Size(18, 14)
        Me.DateLabelFour.TabIndex = 3
        Me.DateLabelFour.Text = ResourceStrings.DecodeString(-1519604878)
        '
        'FileDateFromPicker
        '
        Me.FileDateFromPicker.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.FileDateFromPicker.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.FileDateFromPicker.Format = DateTimePickerFormat.[Short]
        Me.FileDateFromPicker.Location = New Point(156, 20)
        Me.FileDateFromPicker.Name = ResourceStrings.DecodeString(-1519604891)
        Me.FileDateFromPicker.Size = New Size(93, 20)
        Me.FileDateFromPicker.TabIndex = 2
        '
        'ByModifyDateRadio
        '
        Me.ByModifyDateRadio.AutoSize = True
        Me.ByModifyDateRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.ByModifyDateRadio.ImeMode = ImeMode.NoControl
        Me.ByModifyDateRadio.Location = New Point(8, 46)
        Me.ByModifyDateRadio.Name = ResourceStrings.DecodeString(-1519604845)
        Me.ByModifyDateRadio.Size = New Size(90, 18)
        Me.ByModifyDateRadio.TabIndex = 4
        Me.ByModifyDateRadio.Text = ResourceStrings.DecodeString(-1519604855)
        Me.ByModifyDateRadio.UseVisualStyleBackColor = True
        '
        'DateLabelThree
        '
        Me.DateLabelThree.AutoSize = True
        Me.DateLabelThree.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.DateLabelThree.ImeMode = ImeMode.NoControl
        Me.DateLabelThree.Location = New Point(119, 21)
        Me.DateLabelThree.Name = ResourceStrings.DecodeString(-1519613811)
        Me.DateLabelThree.Size = New Size(31, 14)
        Me.DateLabelThree.TabIndex = 0
        Me.DateLabelThree.Text = ResourceStrings.DecodeString(-1519604827)
        '
        'ScanTypePanel
        '
        Me.ScanTypePanel.Controls.Add(Me.HeaderCustomPanel)
        Me.ScanTypePanel.Dock = DockStyle.Top
        Me.ScanTypePanel.Location = New Point(5, 258)
        Me.ScanTypePanel.Name = ResourceStrings.DecodeString(-1519604818)
        Me.ScanTypePanel.Padding = New Padding(5, 2, 3, 2)
        Me.ScanTypePanel.Size = New Size(878, 65)
        Me.ScanTypePanel.TabIndex = 2
        '
        'HeaderCustomPanel
        '
        Me.HeaderCustomPanel.SetBorderColor(Color.Gray)
        Me.HeaderCustomPanel.Controls.Add(Me.ScanTypeLabel)
        Me.HeaderCustomPanel.Controls.Add(Me.AllFileTypesRadio)
        Me.HeaderCustomPanel.Controls.Add(Me.ImageFilesRadio)
        Me.HeaderCustomPanel.Controls.Add(Me.AudioFilesRadio)
        Me.HeaderCustomPanel.Controls.Add(Me.SettingsLinkLabel)
        Me.HeaderCustomPanel.Dock = DockStyle.Fill
        Me.HeaderCustomPanel.SetGradientMode(System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
        Me.HeaderCustomPanel.SetGradientEndColor(Color.FromArgb(192, 192, 255))
        Me.HeaderCustomPanel.SetGradientStartColor(Color.WhiteSmoke)
        Me.HeaderCustomPanel.SetImage(Nothing)
        Me.HeaderCustomPanel.SetImageLocation(New Point(4, 4))
        Me.HeaderCustomPanel.Location = New Point(5, 2)
        Me.HeaderCustomPanel.Name = ResourceStrings.DecodeString(-1519604773)
        Me.HeaderCustomPanel.SetShadowOffset(6)
        Me.HeaderCustomPanel.Size = New Size(870, 61)
        Me.HeaderCustomPanel.TabIndex = 0
        '
        'ScanTypeLabel
        '
        Me.ScanTypeLabel.BackColor = Color.Transparent
        Me.ScanTypeLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 12.0!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.ScanTypeLabel.ForeColor = Color.Firebrick
        Me.ScanTypeLabel.Location = New Point(3, 2)
        Me.ScanTypeLabel.Name = ResourceStrings.DecodeString(-1519604748)
        Me.ScanTypeLabel.Size = New Size(98, 30)
        Me.ScanTypeLabel.TabIndex = 0
        Me.ScanTypeLabel.Text = ResourceStrings.DecodeString(-1519615557)
        Me.ScanTypeLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'AllFileTypesRadio
        '
        Me.AllFileTypesRadio.BackColor = Color.Transparent
        Me.AllFileTypesRadio.Checked = True
        Me.AllFileTypesRadio.FlatAppearance.BorderColor = Color.SteelBlue
        Me.AllFileTypesRadio.FlatAppearance.CheckedBackColor = SystemColors.ActiveCaption
        Me.AllFileTypesRadio.FlatAppearance.MouseOverBackColor = Color.LightSteelBlue
        Me.AllFileTypesRadio.FlatStyle = FlatStyle.Flat
        Me.AllFileTypesRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.75!)
        Me.AllFileTypesRadio.ForeColor = Color.MidnightBlue
        Me.AllFileTypesRadio.ImageAlign = ContentAlignment.MiddleLeft
        Me.AllFileTypesRadio.Location = New Point(187, 13)
        Me.AllFileTypesRadio.Name = ResourceStrings.DecodeString(-1519604742)
        Me.AllFileTypesRadio.Padding = New Padding(5)
        Me.AllFileTypesRadio.Size = New Size(180, 34)
        Me.AllFileTypesRadio.TabIndex = 1
        Me.AllFileTypesRadio.TabStop = True
        Me.AllFileTypesRadio.Text = ResourceStrings.DecodeString(-1519605232)
        Me.ToolTipHelper.SetToolTip(Me.AllFileTypesRadio, ResourceStrings.DecodeString(-1519605195))
        Me.AllFileTypesRadio.UseCompatibleTextRendering = True
        Me.AllFileTypesRadio.UseVisualStyleBackColor = True
        '
        'ImageFilesRadio
        '
        Me.ImageFilesRadio.BackColor = Color.Transparent
        Me.ImageFilesRadio.FlatAppearance.BorderColor = Color.SteelBlue
        Me.ImageFilesRadio.FlatAppearance.CheckedBackColor = SystemColors.ActiveCaption
        Me.ImageFilesRadio.FlatAppearance.MouseOverBackColor = Color.LightSteelBlue
        Me.ImageFilesRadio.FlatStyle = FlatStyle.Flat
        Me.ImageFilesRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.75!)
        Me.ImageFilesRadio.ForeColor = Color.MidnightBlue
        Me.ImageFilesRadio.ImageAlign = ContentAlignment.MiddleLeft
        Me.ImageFilesRadio.Location = New Point(376, 13)
        Me.ImageFilesRadio.Name = ResourceStrings.DecodeString(-1519615942)
        Me.ImageFilesRadio.Padding = New Padding(5)
        Me.ImageFilesRadio.Size = New Size(180, 34)
        Me.ImageFilesRadio.TabIndex = 2
        Me.ImageFilesRadio.Text = ResourceStrings.DecodeString(-1519605130)
        Me.ToolTipHelper.SetToolTip(Me.ImageFilesRadio, ResourceStrings.DecodeString(-1519605138))
        Me.ImageFilesRadio.UseCompatibleTextRendering = True
        Me.ImageFilesRadio.UseVisualStyleBackColor = True
        '
        'AudioFilesRadio
        '
        Me.AudioFilesRadio.BackColor = Color.Transparent
        Me.AudioFilesRadio.FlatAppearance.BorderColor = Color.SteelBlue
        Me.AudioFilesRadio.FlatAppearance.CheckedBackColor = SystemColors.ActiveCaption
        Me.AudioFilesRadio.FlatAppearance.MouseOverBackColor = Color.LightSteelBlue
        Me.AudioFilesRadio.FlatStyle = FlatStyle.Flat
        Me.AudioFilesRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.75!)
        Me.AudioFilesRadio.ForeColor = Color.MidnightBlue
        Me.AudioFilesRadio.ImageAlign = ContentAlignment.MiddleLeft
        Me.AudioFilesRadio.Location = New Point(556, 13)
        Me.AudioFilesRadio.Name = ResourceStrings.DecodeString(-1519615921)
        Me.AudioFilesRadio.Padding = New Padding(5)
        Me.AudioFilesRadio.Size = New Size(180, 34)
        Me.AudioFilesRadio.TabIndex = 3
        Me.AudioFilesRadio.Text = ResourceStrings.DecodeString(-1519605060)
        Me.ToolTipHelper.SetToolTip(Me.AudioFilesRadio, ResourceStrings.DecodeString(-1519605036))
        Me.AudioFilesRadio.UseCompatibleTextRendering = True
        Me.AudioFilesRadio.UseVisualStyleBackColor = True
        '
        'SettingsLinkLabel
        '
        Me.SettingsLinkLabel.AutoSize = True
        Me.SettingsLinkLabel.Cursor = Cursors.Hand
        Me.SettingsLinkLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.SettingsLinkLabel.Location = New Point(757, 34)
        Me.SettingsLinkLabel.Name = ResourceStrings.DecodeString(-1519605018)
        Me.SettingsLinkLabel.Size = New Size(101, 14)
        Me.SettingsLinkLabel.TabIndex = 4
        Me.SettingsLinkLabel.TabStop = True
        Me.SettingsLinkLabel.Text = ResourceStrings.DecodeString(-1519605485)
        '
        'FoldersPanel
        '
        Me.FoldersPanel.Controls.Add(Me.ThirdGroupBox)
        Me.FoldersPanel.Dock = DockStyle.Top
        Me.FoldersPanel.Location = New Point(5, 33)
        Me.FoldersPanel.Name = ResourceStrings.DecodeString(-1519605494)
        Me.FoldersPanel.Padding = New Padding(5, 5, 0, 5)
        Me.FoldersPanel.Size = New Size(878, 225)
        Me.FoldersPanel.TabIndex = 1
        '
        'ThirdGroupBox
        '
        Me.ThirdGroupBox.Controls.Add(Me.DragDropMessagePanel)
        Me.ThirdGroupBox.Controls.Add(Me.ManageFoldersPanel)
        Me.ThirdGroupBox.Controls.Add(Me.FoldersTabControl)
        Me.ThirdGroupBox.Dock = DockStyle.Fill
        Me.ThirdGroupBox.Location = New Point(5, 5)
        Me.ThirdGroupBox.Name = ResourceStrings.DecodeString(-1519608862)
        Me.ThirdGroupBox.Padding = New Padding(8, 3, 8, 5)
        Me.ThirdGroupBox.Size = New Size(873, 215)
        Me.ThirdGroupBox.TabIndex = 3
        Me.ThirdGroupBox.TabStop = False
        '
        'DragDropMessagePanel
        '
        Me.DragDropMessagePanel.BackColor = Color.White
        Me.DragDropMessagePanel.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605468)), Image)
        Me.DragDropMessagePanel.BackgroundImageLayout = ImageLayout.Center
        Me.DragDropMessagePanel.Cursor = Cursors.Hand
        Me.DragDropMessagePanel.Location = New Point(254, 52)
        Me.DragDropMessagePanel.Name = ResourceStrings.DecodeString(-1519605426)
        Me.DragDropMessagePanel.Size = New Size(438, 39)
        Me.DragDropMessagePanel.TabIndex = 1
        '
        'ManageFoldersPanel
        '
        Me.ManageFoldersPanel.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
        Me.ManageFoldersPanel.BackColor = Color.White
        Me.ManageFoldersPanel.Controls.Add(Me.RemoveSelectedButton)
        Me.ManageFoldersPanel.Controls.Add(Me.ClearAllButton)
        Me.ManageFoldersPanel.Controls.Add(Me.AddFoldersButton)
        Me.ManageFoldersPanel.Location = New Point(15, 68)
        Me.ManageFoldersPanel.Name = ResourceStrings.DecodeString(-1519605408)
        Me.ManageFoldersPanel.Size = New Size(148, 137)
        Me.ManageFoldersPanel.TabIndex = 2
        '
        'RemoveSelectedButton
        '
        Me.RemoveSelectedButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.RemoveSelectedButton.BackColor = Color.Transparent
        Me.RemoveSelectedButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605352)), Image)
        Me.RemoveSelectedButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.RemoveSelectedButton.Cursor = Cursors.Hand
        Me.RemoveSelectedButton.FlatAppearance.BorderColor = Color.White
        Me.RemoveSelectedButton.FlatAppearance.BorderSize = 0
        Me.RemoveSelectedButton.FlatAppearance.MouseDownBackColor = Color.White
        Me.RemoveSelectedButton.FlatAppearance.MouseOverBackColor = Color.White
        Me.RemoveSelectedButton.FlatStyle = FlatStyle.Flat
        Me.RemoveSelectedButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Bold)
        Me.RemoveSelectedButton.ForeColor = Color.Maroon
        Me.RemoveSelectedButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.RemoveSelectedButton.Location = New Point(12, 82)
        Me.RemoveSelectedButton.Name = ResourceStrings.DecodeString(-1519605341)
        Me.RemoveSelectedButton.Size = New Size(16, 12)
        Me.RemoveSelectedButton.TabIndex = 1
        Me.RemoveSelectedButton.TextAlign = ContentAlignment.MiddleRight
        Me.ToolTipHelper.SetToolTip(Me.RemoveSelectedButton, ResourceStrings.DecodeString(-1519605286))
        Me.RemoveSelectedButton.UseCompatibleTextRendering = True
        Me.RemoveSelectedButton.UseVisualStyleBackColor = False
        '
        'ClearAllButton
        '
        Me.ClearAllButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.ClearAllButton.BackColor = Color.Transparent
        Me.ClearAllButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605254)), Image)
        Me.ClearAllButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.ClearAllButton.Cursor = Cursors.Hand
        Me.ClearAllButton.FlatAppearance.BorderColor = Color.White
        Me.ClearAllButton.FlatAppearance.BorderSize = 0
        Me.ClearAllButton.FlatAppearance.MouseDownBackColor = Color.White
        Me.ClearAllButton.FlatAppearance.MouseOverBackColor = Color.White
        Me.ClearAllButton.FlatStyle = FlatStyle.Flat
        Me.ClearAllButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Bold)
        Me.ClearAllButton.ForeColor = Color.DarkRed
        Me.ClearAllButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.ClearAllButton.Location = New Point(8, 103)
        Me.ClearAllButton.Name = ResourceStrings.DecodeString(-1519605753)
        Me.ClearAllButton.Size = New Size(22, 15)
        Me.ClearAllButton.TabIndex = 2
        Me.ToolTipHelper.SetToolTip(Me.ClearAllButton, ResourceStrings.DecodeString(-1519605712))
        Me.ClearAllButton.UseVisualStyleBackColor = False
        '
        'AddFoldersButton
        '
        Me.AddFoldersButton.BackColor = Color.Transparent
        Me.AddFoldersButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.AddFoldersButton.Cursor = Cursors.Hand
        Me.AddFoldersButton.FlatAppearance.BorderColor = Color.White
        Me.AddFoldersButton.FlatAppearance.BorderSize = 0
        Me.AddFoldersButton.FlatAppearance.MouseDownBackColor = Color.White
        Me.AddFoldersButton.FlatAppearance.MouseOverBackColor = Color.White
        Me.AddFoldersButton.FlatStyle = FlatStyle.Flat
        Me.AddFoldersButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Bold)
        Me.AddFoldersButton.ForeColor = Color.Green
        Me.AddFoldersButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605725)), Image)
        Me.AddFoldersButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.AddFoldersButton.Location = New Point(6, 11)
        Me.AddFoldersButton.Name = ResourceStrings.DecodeString(-1519605692)
        Me.AddFoldersButton.Size = New Size(105, 26)
        Me.AddFoldersButton.TabIndex = 0
        Me.AddFoldersButton.Text = ResourceStrings.DecodeString(-1519605645)
        Me.AddFoldersButton.TextAlign = ContentAlignment.MiddleRight
        Me.AddFoldersButton.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolTipHelper.SetToolTip(Me.AddFoldersButton, ResourceStrings.DecodeString(-1519605645))
        Me.AddFoldersButton.UseVisualStyleBackColor = True
        '
        'FoldersTabControl
        '
        Me.FoldersTabControl.Controls.Add(Me.IncludedPage)
        Me.FoldersTabControl.Controls.Add(Me.ExcludedPage)
        Me.FoldersTabControl.Dock = DockStyle.Fill
        Me.FoldersTabControl.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.FoldersTabControl.ImageList = Me.ToolbarImages
        Me.FoldersTabControl.ItemSize = New Size(200, 28)
        Me.FoldersTabControl.Location = New Point(8, 16)
        Me.FoldersTabControl.Margin = New Padding(3, 3, 3, 0)
        Me.FoldersTabControl.Name = ResourceStrings.DecodeString(-1519605651)
        Me.FoldersTabControl.SelectedIndex = 0
        Me.FoldersTabControl.Size = New Size(857, 194)
        Me.FoldersTabControl.TabIndex = 0
        '
        'IncludedPage
        '
        Me.IncludedPage.BackColor = Color.White
        Me.IncludedPage.Controls.Add(Me.IncludedFoldersList)
        Me.IncludedPage.ImageIndex = 3
        Me.IncludedPage.Location = New Point(4, 32)
        Me.IncludedPage.Name = ResourceStrings.DecodeString(-1519605601)
        Me.IncludedPage.Padding = New Padding(150, 20, 2, 0)
        Me.IncludedPage.Size = New Size(849, 158)
        Me.IncludedPage.TabIndex = 0
        Me.IncludedPage.Text = ResourceStrings.DecodeString(-1519605621)
        '
        'IncludedFoldersList
        '
        Me.IncludedFoldersList.AllowDrop = True
        Me.IncludedFoldersList.BackColor = Color.White
        Me.IncludedFoldersList.BackgroundImageTiled = True
        Me.IncludedFoldersList.BorderStyle = BorderStyle.None
        Me.IncludedFoldersList.CheckBoxes = True
        Me.IncludedFoldersList.Columns.AddRange(New ColumnHeader() {Me.IncludedColumnHeader})
        Me.IncludedFoldersList.Dock = DockStyle.Fill
        Me.IncludedFoldersList.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!)
        Me.IncludedFoldersList.ForeColor = Color.DarkSlateGray
        Me.IncludedFoldersList.FullRowSelect = True
        Me.IncludedFoldersList.HeaderStyle = ColumnHeaderStyle.None
        Me.IncludedFoldersList.Location = New Point(150, 20)
        Me.IncludedFoldersList.Margin = New Padding(3, 20, 3, 3)
        Me.IncludedFoldersList.Name = ResourceStrings.DecodeString(-1519605586)
        Me.IncludedFoldersList.Size = New Size(697, 138)
        Me.IncludedFoldersList.TabIndex = 0
        Me.IncludedFoldersList.UseCompatibleStateImageBehavior = False
        Me.IncludedFoldersList.View = View.Details
        '
        'IncludedColumnHeader
        '
        Me.IncludedColumnHeader.Width = 680
        '
        'ExcludedPage
        '
        Me.ExcludedPage.Controls.Add(Me.ExcludedFoldersList)
        Me.ExcludedPage.ImageIndex = 4
        Me.ExcludedPage.Location = New Point(4, 32)
        Me.ExcludedPage.Name = ResourceStrings.DecodeString(-1519605568)
        Me.ExcludedPage.Padding = New Padding(150, 20, 2, 0)
        Me.ExcludedPage.Size = New Size(849, 158)
        Me.ExcludedPage.TabIndex = 1
        Me.ExcludedPage.Text = ResourceStrings.DecodeString(-1519605508)
        Me.ExcludedPage.UseVisualStyleBackColor = True
        '
        'ExcludedFoldersList
        '
        Me.ExcludedFoldersList.AllowDrop = True
        Me.ExcludedFoldersList.BackgroundImageTiled = True
        Me.ExcludedFoldersList.BorderStyle = BorderStyle.None
        Me.ExcludedFoldersList.CheckBoxes = True
        Me.ExcludedFoldersList.Columns.AddRange(New ColumnHeader() {Me.ExcludedColumnHeader})
        Me.ExcludedFoldersList.Dock = DockStyle.Fill
        Me.ExcludedFoldersList.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!)
        Me.ExcludedFoldersList.ForeColor = Color.Maroon
        Me.ExcludedFoldersList.FullRowSelect = True
        Me.ExcludedFoldersList.HeaderStyle = ColumnHeaderStyle.None
        Me.ExcludedFoldersList.Location = New Point(150, 20)
        Me.ExcludedFoldersList.Name = ResourceStrings.DecodeString(-1519603949)
        Me.ExcludedFoldersList.Size = New Size(1, 138)
        Me.ExcludedFoldersList.TabIndex = 0
        Me.ExcludedFoldersList.UseCompatibleStateImageBehavior = False
        Me.ExcludedFoldersList.View = View.Details
        '
        'ExcludedColumnHeader
        '
        Me.ExcludedColumnHeader.Width = 680
        '
        'ToolsPanel
        '
        Me.ToolsPanel.BackColor = Color.Transparent
        Me.ToolsPanel.Controls.Add(Me.LoadProjectButton)
        Me.ToolsPanel.Controls.Add(Me.NewProjectButton)
        Me.ToolsPanel.Controls.Add(Me.SaveProjectButton)
        Me.ToolsPanel.Dock = DockStyle.Top
        Me.ToolsPanel.Location = New Point(5, 0)
        Me.ToolsPanel.Name = ResourceStrings.DecodeString(-1519603915)
        Me.ToolsPanel.Size = New Size(878, 33)
        Me.ToolsPanel.TabIndex = 0
        '
        'LoadProjectButton
        '
        Me.LoadProjectButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.LoadProjectButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603931)), Image)
        Me.LoadProjectButton.BackgroundImageLayout = ImageLayout.Stretch
        Me.LoadProjectButton.Cursor = Cursors.Hand
        Me.LoadProjectButton.FlatAppearance.BorderSize = 0
        Me.LoadProjectButton.FlatStyle = FlatStyle.Flat
        Me.LoadProjectButton.Location = New Point(837, 4)
        Me.LoadProjectButton.Name = ResourceStrings.DecodeString(-1519603901)
        Me.LoadProjectButton.Size = New Size(24, 28)
        Me.LoadProjectButton.TabIndex = 2
        Me.ToolTipHelper.SetToolTip(Me.LoadProjectButton, ResourceStrings.DecodeString(-1519603847))
        Me.LoadProjectButton.UseVisualStyleBackColor = True
        '
        'NewProjectButton
        '
        Me.NewProjectButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.NewProjectButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603821)), Image)
        Me.NewProjectButton.BackgroundImageLayout = ImageLayout.Stretch
        Me.NewProjectButton.Cursor = Cursors.Hand
        Me.NewProjectButton.FlatAppearance.BorderSize = 0
        Me.NewProjectButton.FlatStyle = FlatStyle.Flat
        Me.NewProjectButton.Location = New Point(771, 9)
        Me.NewProjectButton.Name = ResourceStrings.DecodeString(-1519603778)
        Me.NewProjectButton.Size = New Size(24, 23)
        Me.NewProjectButton.TabIndex = 0
        Me.ToolTipHelper.SetToolTip(Me.NewProjectButton, ResourceStrings.DecodeString(-1519603755))
        Me.NewProjectButton.UseVisualStyleBackColor = True
        '
        'SaveProjectButton
        '
        Me.SaveProjectButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.SaveProjectButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603770)), Image)
        Me.SaveProjectButton.BackgroundImageLayout = ImageLayout.Stretch
        Me.SaveProjectButton.Cursor = Cursors.Hand
        Me.SaveProjectButton.FlatAppearance.BorderSize = 0
        Me.SaveProjectButton.FlatStyle = FlatStyle.Flat
        Me.SaveProjectButton.Location = New Point(804, 9)
        Me.SaveProjectButton.Name = ResourceStrings.DecodeString(-1519603732)
        Me.SaveProjectButton.Size = New Size(24, 23)
        Me.SaveProjectButton.TabIndex = 1
        Me.ToolTipHelper.SetToolTip(Me.SaveProjectButton, ResourceStrings.DecodeString(-1519604198))
        Me.SaveProjectButton.UseVisualStyleBackColor = True
        '
        'ScanProgressPage
        '
        Me.ScanProgressPage.Controls.Add(Me.FourthGroupBox)
        Me.ScanProgressPage.Location = New Point(4, 5)
        Me.ScanProgressPage.Name = ResourceStrings.DecodeString(-1519604161)
        Me.ScanProgressPage.Padding = New Padding(10)
        Me.ScanProgressPage.Size = New Size(888, 530)
        Me.ScanProgressPage.TabIndex = 1
        Me.ScanProgressPage.Text = ResourceStrings.DecodeString(-1519604137)
        Me.ScanProgressPage.UseVisualStyleBackColor = True
        '
        'FourthGroupBox
        '
        Me.FourthGroupBox.Controls.Add(Me.FoldersFilesLabel)
        Me.FourthGroupBox.Controls.Add(Me.ScanResultMessageLabel)
        Me.FourthGroupBox.Controls.Add(Me.FixButton)
        Me.FourthGroupBox.Controls.Add(Me.PieChartPanel)
        Me.FourthGroupBox.Controls.Add(Me.ScanTypeMessagePanel)
        Me.FourthGroupBox.Controls.Add(Me.ScanResultCountsPanel)
        Me.FourthGroupBox.Controls.Add(Me.ScanStatsPanel)
        Me.FourthGroupBox.Dock = DockStyle.Fill
        Me.FourthGroupBox.Location = New Point(10, 10)
        Me.FourthGroupBox.Name = ResourceStrings.DecodeString(-1519609121)
        Me.FourthGroupBox.Size = New Size(172, 71)
        Me.FourthGroupBox.TabIndex = 29
        Me.FourthGroupBox.TabStop = False
        '
        'FoldersFilesLabel
        '
        Me.FoldersFilesLabel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.FoldersFilesLabel.AutoSize = True
        Me.FoldersFilesLabel.ForeColor = Color.DimGray
        Me.FoldersFilesLabel.Location = New Point(52, 49)
        Me.FoldersFilesLabel.MaximumSize = New Size(630, 0)
        Me.FoldersFilesLabel.Name = ResourceStrings.DecodeString(-1519604157)
        Me.FoldersFilesLabel.Size = New Size(73, 13)
        Me.FoldersFilesLabel.TabIndex = 7
        Me.FoldersFilesLabel.Text = ResourceStrings.DecodeString(-1519604104)
        Me.FoldersFilesLabel.Visible = False
        '
        'ScanResultMessageLabel
        '
        Me.ScanResultMessageLabel.AutoSize = True
        Me.ScanResultMessageLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 12.0!)
        Me.ScanResultMessageLabel.ForeColor = Color.IndianRed
        Me.ScanResultMessageLabel.Location = New Point(556, 439)
        Me.ScanResultMessageLabel.MaximumSize = New Size(300, 0)
        Me.ScanResultMessageLabel.Name = ResourceStrings.DecodeString(-1519604074)
        Me.ScanResultMessageLabel.Size = New Size(55, 19)
        Me.ScanResultMessageLabel.TabIndex = 20
        Me.ScanResultMessageLabel.Text = ResourceStrings.DecodeString(-1519609157)
        Me.ScanResultMessageLabel.Visible = False
        '
        'FixButton
        '
        Me.FixButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.FixButton.BackColor = Color.FromArgb(15, 96, 15)
        Me.FixButton.Cursor = Cursors.Hand
        Me.FixButton.Font = New Font(ResourceStrings.DecodeString(-1519606359), 16.0!)
        Me.FixButton.ForeColor = Color.WhiteSmoke
        Me.FixButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519604086)), Image)
        Me.FixButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.FixButton.Location = New Point(-161, -22)
        Me.FixButton.Name = ResourceStrings.DecodeString(-1519604058)
        Me.FixButton.Padding = New Padding(15, 0, 0, 0)
        Me.FixButton.Size = New Size(273, 70)
        Me.FixButton.TabIndex = 22
        Me.FixButton.Text = ResourceStrings.DecodeString(-1519604012)
        Me.FixButton.UseVisualStyleBackColor = False
        Me.FixButton.Visible = False
        '
        'PieChartPanel
        '
        Me.PieChartPanel.Controls.Add(Me.PieChart)
        Me.PieChartPanel.Location = New Point(0, 0)
        Me.PieChartPanel.Name = ResourceStrings.DecodeString(-1519604025)
        Me.PieChartPanel.Size = New Size(454, 141)
        Me.PieChartPanel.TabIndex = 21
        '
        'PieChart
        '
        Me.PieChart.BackColor = Color.Transparent
        Me.PieChart.BackSecondaryColor = Color.Transparent
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.Area3DStyle.PointDepth = 15
        ChartArea1.Area3DStyle.PointGapDepth = 20
        ChartArea1.Area3DStyle.Rotation = 20
        ChartArea1.Area3DStyle.WallWidth = 8
        ChartArea1.AxisX.MajorGrid.Enabled = False
        ChartArea1.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.AxisY.MajorGrid.Enabled = False
        ChartArea1.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.BackColor = Color.Transparent
        ChartArea1.BorderWidth = 0
        ChartArea1.Name = ResourceStrings.DecodeString(-1519603984)
        Me.PieChart.ChartAreas.Add(ChartArea1)
        Me.PieChart.Dock = DockStyle.Fill
        Legend1.BackColor = Color.Transparent
        Legend1.Name = ResourceStrings.DecodeString(-1519603997)
        Legend1.TextWrapThreshold = 40
        Me.PieChart.Legends.Add(Legend1)
        Me.PieChart.Location = New Point(0, 0)
        Me.PieChart.Name = ResourceStrings.DecodeString(-1519604463)
        Me.PieChart.PaletteCustomColors = New Color() {Color.FromArgb(255, 128, 0), Color.Yellow, Color.Lime, Color.Blue, Color.Magenta, Color.DarkSalmon, Color.LightGreen, Color.SkyBlue}
        Series1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series1.ChartArea = ResourceStrings.DecodeString(-1519603984)
        Series1.IsValueShownAsLabel = True
        Series1.IsVisibleInLegend = False
        Series1.Legend = ResourceStrings.DecodeString(-1519603997)
        Series1.Name = ResourceStrings.DecodeString(-1519604474)
        Series1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.BrightPastel
        Me.PieChart.Series.Add(Series1)
        Me.PieChart.Size = New Size(454, 141)
        Me.PieChart.TabIndex = 0
        Me.PieChart.Text = ResourceStrings.DecodeString(-1519604428)
        '
        'ScanTypeMessagePanel
        '
        Me.ScanTypeMessagePanel.SetBorderColor(Color.Gray)
        Me.ScanTypeMessagePanel.Controls.Add(Me.FileList)
        Me.ScanTypeMessagePanel.SetGradientEndColor(Color.Gainsboro)
        Me.ScanTypeMessagePanel.SetGradientStartColor(Color.White)
        Me.ScanTypeMessagePanel.SetImage(Nothing)
        Me.ScanTypeMessagePanel.SetImageLocation(New Point(4, 4))
        Me.ScanTypeMessagePanel.Location = New Point(474, 15)
        Me.ScanTypeMessagePanel.Name = ResourceStrings.DecodeString(-1519604421)
        Me.ScanTypeMessagePanel.Padding = New Padding(5)
        Me.ScanTypeMessagePanel.Size = New Size(385, 149)
        Me.ScanTypeMessagePanel.TabIndex = 26
        '
        'FileList
        '
        Me.FileList.AutoSize = True
        Me.FileList.ColumnCount = 2
        Me.FileList.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 89.0!))
        Me.FileList.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.FileList.Controls.Add(Me.CaptionTwentyFive, 0, 0)
        Me.FileList.Controls.Add(Me.ProgScanFiltersLabel, 1, 2)
        Me.FileList.Controls.Add(Me.ProgScanTypeLabel, 1, 0)
        Me.FileList.Controls.Add(Me.CaptionTwentyFour, 0, 2)
        Me.FileList.Controls.Add(Me.ProgScanUsingLabel, 1, 1)
        Me.FileList.Controls.Add(Me.CaptionNine, 0, 1)
        Me.FileList.Dock = DockStyle.Fill
        Me.FileList.Location = New Point(5, 5)
        Me.FileList.Name = ResourceStrings.DecodeString(-1519604400)
        Me.FileList.Padding = New Padding(5)
        Me.FileList.RowCount = 3
        Me.FileList.RowStyles.Add(New RowStyle())
        Me.FileList.RowStyles.Add(New RowStyle())
        Me.FileList.RowStyles.Add(New RowStyle())
        Me.FileList.Size = New Size(375, 139)
        Me.FileList.TabIndex = 6
        '
        'CaptionTwentyFive
        '
        Me.CaptionTwentyFive.AutoSize = True
        Me.CaptionTwentyFive.Font = New Font(ResourceStrings.DecodeString(-1519606359), 10.0!)
        Me.CaptionTwentyFive.ForeColor = Color.DimGray
        Me.CaptionTwentyFive.Location = New Point(8, 5)
        Me.CaptionTwentyFive.Name = ResourceStrings.DecodeString(-1519604408)
        Me.CaptionTwentyFive.Padding = New Padding(0, 3, 0, 3)
        Me.CaptionTwentyFive.Size = New Size(82, 23)
        Me.CaptionTwentyFive.TabIndex = 0
        Me.CaptionTwentyFive.Text = ResourceStrings.DecodeString(-1519604353)
        '
        'ProgScanFiltersLabel
        '
        Me.ProgScanFiltersLabel.AutoSize = True
        Me.ProgScanFiltersLabel.Dock = DockStyle.Fill
        Me.ProgScanFiltersLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.ProgScanFiltersLabel.ForeColor = Color.DimGray
        Me.ProgScanFiltersLabel.Location = New Point(97, 51)
        Me.ProgScanFiltersLabel.Name = ResourceStrings.DecodeString(-1519604375)
        Me.ProgScanFiltersLabel.Padding = New Padding(8, 3, 0, 3)
        Me.ProgScanFiltersLabel.Size = New Size(270, 83)
        Me.ProgScanFiltersLabel.TabIndex = 5
        Me.ProgScanFiltersLabel.Text = ResourceStrings.DecodeString(-1519604349)
        '
        'ProgScanTypeLabel
        '
        Me.ProgScanTypeLabel.AutoSize = True
        Me.ProgScanTypeLabel.Dock = DockStyle.Fill
        Me.ProgScanTypeLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.ProgScanTypeLabel.ForeColor = Color.DimGray
        Me.ProgScanTypeLabel.Location = New Point(97, 5)
        Me.ProgScanTypeLabel.Name = ResourceStrings.DecodeString(-1519604301)
        Me.ProgScanTypeLabel.Padding = New Padding(8, 3, 0, 3)
        Me.ProgScanTypeLabel.Size = New Size(270, 23)
        Me.ProgScanTypeLabel.TabIndex = 3
        Me.ProgScanTypeLabel.Text = ResourceStrings.DecodeString(-1519604349)
        '
        'CaptionTwentyFour
        '
        Me.CaptionTwentyFour.AutoSize = True
        Me.CaptionTwentyFour.Font = New Font(ResourceStrings.DecodeString(-1519606359), 10.0!)
        Me.CaptionTwentyFour.ForeColor = Color.DimGray
        Me.CaptionTwentyFour.Location = New Point(8, 51)
        Me.CaptionTwentyFour.Name = ResourceStrings.DecodeString(-1519604312)
        Me.CaptionTwentyFour.Padding = New Padding(0, 3, 0, 3)
        Me.CaptionTwentyFour.Size = New Size(82, 23)
        Me.CaptionTwentyFour.TabIndex = 2
        Me.CaptionTwentyFour.Text = ResourceStrings.DecodeString(-1519604258)
        '
        'ProgScanUsingLabel
        '
        Me.ProgScanUsingLabel.AutoSize = True
        Me.ProgScanUsingLabel.Dock = DockStyle.Fill
        Me.ProgScanUsingLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.ProgScanUsingLabel.ForeColor = Color.DimGray
        Me.ProgScanUsingLabel.Location = New Point(97, 28)
        Me.ProgScanUsingLabel.Name = ResourceStrings.DecodeString(-1519604235)
        Me.ProgScanUsingLabel.Padding = New Padding(8, 3, 0, 3)
        Me.ProgScanUsingLabel.Size = New Size(270, 23)
        Me.ProgScanUsingLabel.TabIndex = 4
        Me.ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519604349)
        '
        'CaptionNine
        '
        Me.CaptionNine.AutoSize = True
        Me.CaptionNine.Font = New Font(ResourceStrings.DecodeString(-1519606359), 10.0!)
        Me.CaptionNine.ForeColor = Color.DimGray
        Me.CaptionNine.Location = New Point(8, 28)
        Me.CaptionNine.Name = ResourceStrings.DecodeString(-1519604243)
        Me.CaptionNine.Padding = New Padding(0, 3, 0, 3)
        Me.CaptionNine.Size = New Size(83, 23)
        Me.CaptionNine.TabIndex = 1
        Me.CaptionNine.Text = ResourceStrings.DecodeString(-1519604717)
        '
        'ScanResultCountsPanel
        '
        Me.ScanResultCountsPanel.Controls.Add(Me.ResultCaptionFive)
        Me.ScanResultCountsPanel.Controls.Add(Me.ResultCaptionTwenty)
        Me.ScanResultCountsPanel.Controls.Add(Me.ScanResultLayoutPanel)
        Me.ScanResultCountsPanel.Controls.Add(Me.FoundDuplicatesLabel)
        Me.ScanResultCountsPanel.Controls.Add(Me.TotalFilesLabel)
        Me.ScanResultCountsPanel.Controls.Add(Me.ProgressCaptionSeventeen)
        Me.ScanResultCountsPanel.Controls.Add(Me.ProgressCaptionTwentyOne)
        Me.ScanResultCountsPanel.Controls.Add(Me.ProgressCaptionTwelve)
        Me.ScanResultCountsPanel.Controls.Add(Me.ProgressCaptionNineteen)
        Me.ScanResultCountsPanel.Controls.Add(Me.ScannedFilesLabel)
        Me.ScanResultCountsPanel.Controls.Add(Me.OriginalFilesLabel)
        Me.ScanResultCountsPanel.Controls.Add(Me.ProgressCaptionEleven)
        Me.ScanResultCountsPanel.Location = New Point(492, 170)
        Me.ScanResultCountsPanel.Name = ResourceStrings.DecodeString(-1519604724)
        Me.ScanResultCountsPanel.Size = New Size(361, 238)
        Me.ScanResultCountsPanel.TabIndex = 28
        '
        'ResultCaptionFive
        '
        Me.ResultCaptionFive.AutoSize = True
        Me.ResultCaptionFive.Font = New Font(ResourceStrings.DecodeString(-1519606359), 18.0!)
        Me.ResultCaptionFive.ForeColor = Color.DimGray
        Me.ResultCaptionFive.Location = New Point(48, 71)
        Me.ResultCaptionFive.Name = ResourceStrings.DecodeString(-1519609157)
        Me.ResultCaptionFive.Size = New Size(238, 29)
        Me.ResultCaptionFive.TabIndex = 9
        Me.ResultCaptionFive.Text = ResourceStrings.DecodeString(-1519604703)
        '
        'ResultCaptionTwenty
        '
        Me.ResultCaptionTwenty.AutoSize = True
        Me.ResultCaptionTwenty.Font = New Font(ResourceStrings.DecodeString(-1519606359), 14.0!)
        Me.ResultCaptionTwenty.ForeColor = Color.Gray
        Me.ResultCaptionTwenty.Location = New Point(185, 208)
        Me.ResultCaptionTwenty.Name = ResourceStrings.DecodeString(-1519604667)
        Me.ResultCaptionTwenty.Size = New Size(17, 23)
        Me.ResultCaptionTwenty.TabIndex = 18
        Me.ResultCaptionTwenty.Text = ResourceStrings.DecodeString(-1519604661)
        '
        'ScanResultLayoutPanel
        '
        Me.ScanResultLayoutPanel.ColumnCount = 3
        Me.ScanResultLayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.ScanResultLayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.ScanResultLayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.ScanResultLayoutPanel.Controls.Add(Me.ResultCaptionSeven, 2, 0)
        Me.ScanResultLayoutPanel.Controls.Add(Me.ResultCaptionSix, 0, 0)
        Me.ScanResultLayoutPanel.Controls.Add(Me.DupSizeLabel, 1, 0)
        Me.ScanResultLayoutPanel.Location = New Point(43, 108)
        Me.ScanResultLayoutPanel.Name = ResourceStrings.DecodeString(-1519604621)
        Me.ScanResultLayoutPanel.RowCount = 1
        Me.ScanResultLayoutPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.ScanResultLayoutPanel.Size = New Size(294, 26)
        Me.ScanResultLayoutPanel.TabIndex = 10
        '
        'ResultCaptionSeven
        '
        Me.ResultCaptionSeven.AutoSize = True
        Me.ResultCaptionSeven.Font = New Font(ResourceStrings.DecodeString(-1519606359), 12.0!)
        Me.ResultCaptionSeven.ForeColor = Color.Gray
        Me.ResultCaptionSeven.Location = New Point(107, 0)
        Me.ResultCaptionSeven.Name = ResourceStrings.DecodeString(-1519615806)
        Me.ResultCaptionSeven.Size = New Size(85, 19)
        Me.ResultCaptionSeven.TabIndex = 2
        Me.ResultCaptionSeven.Text = ResourceStrings.DecodeString(-1519604629)
        Me.ResultCaptionSeven.TextAlign = ContentAlignment.MiddleCenter
        '
        'ResultCaptionSix
        '
        Me.ResultCaptionSix.AutoSize = True
        Me.ResultCaptionSix.Font = New Font(ResourceStrings.DecodeString(-1519606359), 12.0!)
        Me.ResultCaptionSix.ForeColor = Color.Gray
        Me.ResultCaptionSix.Location = New Point(3, 0)
        Me.ResultCaptionSix.Name = ResourceStrings.DecodeString(-1519609092)
        Me.ResultCaptionSix.Size = New Size(72, 19)
        Me.ResultCaptionSix.TabIndex = 0
        Me.ResultCaptionSix.Text = ResourceStrings.DecodeString(-1519604582)
        Me.ResultCaptionSix.TextAlign = ContentAlignment.MiddleCenter
        '
        'DupSizeLabel
        '
        Me.DupSizeLabel.AutoSize = True
        Me.DupSizeLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 14.0!, FontStyle.Bold)
        Me.DupSizeLabel.ForeColor = Color.FromArgb(192, 0, 0)
        Me.DupSizeLabel.Location = New Point(81, 0)
        Me.DupSizeLabel.Name = ResourceStrings.DecodeString(-1519604597)
        Me.DupSizeLabel.Size = New Size(20, 22)
        Me.DupSizeLabel.TabIndex = 1
        Me.DupSizeLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.DupSizeLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'FoundDuplicatesLabel
        '
        Me.FoundDuplicatesLabel.AutoSize = True
        Me.FoundDuplicatesLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 26.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.FoundDuplicatesLabel.ForeColor = Color.FromArgb(192, 0, 0)
        Me.FoundDuplicatesLabel.Location = New Point(154, 27)
        Me.FoundDuplicatesLabel.Name = ResourceStrings.DecodeString(-1519604571)
        Me.FoundDuplicatesLabel.Size = New Size(35, 40)
        Me.FoundDuplicatesLabel.TabIndex = 8
        Me.FoundDuplicatesLabel.Text = ResourceStrings.DecodeString(-1519602965)
        '
        'TotalFilesLabel
        '
        Me.TotalFilesLabel.AutoSize = True
        Me.TotalFilesLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TotalFilesLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.TotalFilesLabel.Location = New Point(219, 156)
        Me.TotalFilesLabel.Name = ResourceStrings.DecodeString(-1519604513)
        Me.TotalFilesLabel.Size = New Size(17, 19)
        Me.TotalFilesLabel.TabIndex = 12
        Me.TotalFilesLabel.Text = ResourceStrings.DecodeString(-1519602965)
        '
        'ProgressCaptionSeventeen
        '
        Me.ProgressCaptionSeventeen.AutoSize = True
        Me.ProgressCaptionSeventeen.Font = New Font(ResourceStrings.DecodeString(-1519606359), 11.0!)
        Me.ProgressCaptionSeventeen.ForeColor = Color.Gray
        Me.ProgressCaptionSeventeen.Location = New Point(82, 209)
        Me.ProgressCaptionSeventeen.Name = ResourceStrings.DecodeString(-1519604534)
        Me.ProgressCaptionSeventeen.Size = New Size(86, 18)
        Me.ProgressCaptionSeventeen.TabIndex = 17
        Me.ProgressCaptionSeventeen.Text = ResourceStrings.DecodeString(-1519604488)
        '
        'ProgressCaptionTwentyOne
        '
        Me.ProgressCaptionTwentyOne.AutoSize = True
        Me.ProgressCaptionTwentyOne.Font = New Font(ResourceStrings.DecodeString(-1519606359), 14.0!)
        Me.ProgressCaptionTwentyOne.ForeColor = Color.Gray
        Me.ProgressCaptionTwentyOne.Location = New Point(185, 180)
        Me.ProgressCaptionTwentyOne.Name = ResourceStrings.DecodeString(-1519594729)
        Me.ProgressCaptionTwentyOne.Size = New Size(17, 23)
        Me.ProgressCaptionTwentyOne.TabIndex = 15
        Me.ProgressCaptionTwentyOne.Text = ResourceStrings.DecodeString(-1519604661)
        '
        'ProgressCaptionTwelve
        '
        Me.ProgressCaptionTwelve.AutoSize = True
        Me.ProgressCaptionTwelve.Font = New Font(ResourceStrings.DecodeString(-1519606359), 11.0!)
        Me.ProgressCaptionTwelve.ForeColor = Color.Gray
        Me.ProgressCaptionTwelve.Location = New Point(82, 185)
        Me.ProgressCaptionTwelve.Name = ResourceStrings.DecodeString(-1519594747)
        Me.ProgressCaptionTwelve.Size = New Size(95, 18)
        Me.ProgressCaptionTwelve.TabIndex = 14
        Me.ProgressCaptionTwelve.Text = ResourceStrings.DecodeString(-1519594741)
        '
        'ProgressCaptionNineteen
        '
        Me.ProgressCaptionNineteen.AutoSize = True
        Me.ProgressCaptionNineteen.Font = New Font(ResourceStrings.DecodeString(-1519606359), 14.0!)
        Me.ProgressCaptionNineteen.ForeColor = Color.Gray
        Me.ProgressCaptionNineteen.Location = New Point(185, 154)
        Me.ProgressCaptionNineteen.Name = ResourceStrings.DecodeString(-1519594713)
        Me.ProgressCaptionNineteen.Size = New Size(17, 23)
        Me.ProgressCaptionNineteen.TabIndex = 11
        Me.ProgressCaptionNineteen.Text = ResourceStrings.DecodeString(-1519604661)
        '
        'ScannedFilesLabel
        '
        Me.ScannedFilesLabel.AutoSize = True
        Me.ScannedFilesLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ScannedFilesLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.ScannedFilesLabel.Location = New Point(219, 184)
        Me.ScannedFilesLabel.Name = ResourceStrings.DecodeString(-1519594667)
        Me.ScannedFilesLabel.Size = New Size(17, 19)
        Me.ScannedFilesLabel.TabIndex = 16
        Me.ScannedFilesLabel.Text = ResourceStrings.DecodeString(-1519602965)
        '
        'OriginalFilesLabel
        '
        Me.OriginalFilesLabel.AutoSize = True
        Me.OriginalFilesLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.OriginalFilesLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.OriginalFilesLabel.Location = New Point(219, 211)
        Me.OriginalFilesLabel.Name = ResourceStrings.DecodeString(-1519594686)
        Me.OriginalFilesLabel.Size = New Size(17, 19)
        Me.OriginalFilesLabel.TabIndex = 19
        Me.OriginalFilesLabel.Text = ResourceStrings.DecodeString(-1519602965)
        '
        'ProgressCaptionEleven
        '
        Me.ProgressCaptionEleven.AutoSize = True
        Me.ProgressCaptionEleven.Font = New Font(ResourceStrings.DecodeString(-1519606359), 11.0!)
        Me.ProgressCaptionEleven.ForeColor = Color.Gray
        Me.ProgressCaptionEleven.Location = New Point(81, 163)
        Me.ProgressCaptionEleven.Name = ResourceStrings.DecodeString(-1519594630)
        Me.ProgressCaptionEleven.Size = New Size(78, 18)
        Me.ProgressCaptionEleven.TabIndex = 13
        Me.ProgressCaptionEleven.Text = ResourceStrings.DecodeString(-1519594648)
        '
        'ScanStatsPanel
        '
        Me.ScanStatsPanel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.ScanStatsPanel.Controls.Add(Me.ActionLabel)
        Me.ScanStatsPanel.Controls.Add(Me.RemainingTimeCaptionLabel)
        Me.ScanStatsPanel.Controls.Add(Me.RemainingTimeLabel)
        Me.ScanStatsPanel.Controls.Add(Me.ProgressIndicatorControl)
        Me.ScanStatsPanel.Location = New Point(29, -290)
        Me.ScanStatsPanel.Name = ResourceStrings.DecodeString(-1519594619)
        Me.ScanStatsPanel.Size = New Size(457, 336)
        Me.ScanStatsPanel.TabIndex = 27
        '
        'ActionLabel
        '
        Me.ActionLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 14.0!)
        Me.ActionLabel.ForeColor = Color.DarkSlateBlue
        Me.ActionLabel.Location = New Point(8, 306)
        Me.ActionLabel.Name = ResourceStrings.DecodeString(-1519594616)
        Me.ActionLabel.Size = New Size(399, 24)
        Me.ActionLabel.TabIndex = 0
        Me.ActionLabel.Text = ResourceStrings.DecodeString(-1519594565)
        Me.ActionLabel.TextAlign = ContentAlignment.MiddleCenter
        Me.ActionLabel.Visible = False
        '
        'RemainingTimeCaptionLabel
        '
        Me.RemainingTimeCaptionLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.25!)
        Me.RemainingTimeCaptionLabel.ForeColor = Color.DimGray
        Me.RemainingTimeCaptionLabel.Location = New Point(133, 289)
        Me.RemainingTimeCaptionLabel.Name = ResourceStrings.DecodeString(-1519594578)
        Me.RemainingTimeCaptionLabel.Size = New Size(108, 18)
        Me.RemainingTimeCaptionLabel.TabIndex = 3
        Me.RemainingTimeCaptionLabel.Text = ResourceStrings.DecodeString(-1519594560)
        Me.RemainingTimeCaptionLabel.Visible = False
        '
        'RemainingTimeLabel
        '
        Me.RemainingTimeLabel.AutoSize = True
        Me.RemainingTimeLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.RemainingTimeLabel.ForeColor = Color.DimGray
        Me.RemainingTimeLabel.Location = New Point(238, 290)
        Me.RemainingTimeLabel.Name = ResourceStrings.DecodeString(-1519594498)
        Me.RemainingTimeLabel.Size = New Size(57, 14)
        Me.RemainingTimeLabel.TabIndex = 4
        Me.RemainingTimeLabel.Text = ResourceStrings.DecodeString(-1519594988)
        Me.RemainingTimeLabel.Visible = False
        '
        'ProgressIndicatorControl
        '
        Me.ProgressIndicatorControl.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519595003)), Image)
        Me.ProgressIndicatorControl.BackgroundImageLayout = ImageLayout.Stretch
        Me.ProgressIndicatorControl.SetCenterColor(Color.White)
        Me.ProgressIndicatorControl.SetRingScale(0.7!)
        Me.ProgressIndicatorControl.Controls.Add(Me.RescanButton2)
        Me.ProgressIndicatorControl.Controls.Add(Me.StopScanButton)
        Me.ProgressIndicatorControl.Controls.Add(Me.ScanTimeLabel)
        Me.ProgressIndicatorControl.Font = New Font(ResourceStrings.DecodeString(-1519608572), 30.0!, FontStyle.Bold)
        Me.ProgressIndicatorControl.ForeColor = Color.LightSlateGray
        Me.ProgressIndicatorControl.Location = New Point(71, 4)
        Me.ProgressIndicatorControl.MinimumSize = New Size(100, 75)
        Me.ProgressIndicatorControl.Name = ResourceStrings.DecodeString(-1519594964)
        Me.ProgressIndicatorControl.SetAnimationMode(1)
        Me.ProgressIndicatorControl.Size = New Size(280, 280)
        Me.ProgressIndicatorControl.TabIndex = 30
        Me.ProgressIndicatorControl.SetOverlayColor(Color.Transparent)
        Me.ProgressIndicatorControl.SetLevel(0.0!)
        '
        'RescanButton2
        '
        Me.RescanButton2.BackColor = Color.Transparent
        Me.RescanButton2.Cursor = Cursors.Hand
        Me.RescanButton2.FlatAppearance.BorderColor = Color.FromArgb(203, 198, 214)
        Me.RescanButton2.FlatAppearance.BorderSize = 0
        Me.RescanButton2.FlatAppearance.MouseDownBackColor = Color.FromArgb(203, 198, 214)
        Me.RescanButton2.FlatAppearance.MouseOverBackColor = Color.Transparent
        Me.RescanButton2.FlatStyle = FlatStyle.Flat
        Me.RescanButton2.Font = New Font(ResourceStrings.DecodeString(-1519608572), 12.0!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.RescanButton2.ForeColor = Color.MidnightBlue
        Me.RescanButton2.Location = New Point(89, 223)
        Me.RescanButton2.Margin = New Padding(1)
        Me.RescanButton2.Name = ResourceStrings.DecodeString(-1519594937)
        Me.RescanButton2.Size = New Size(105, 35)
        Me.RescanButton2.TabIndex = 25
        Me.RescanButton2.Text = ResourceStrings.DecodeString(-1519594890)
        Me.RescanButton2.UseVisualStyleBackColor = False
        '
        'StopScanButton
        '
        Me.StopScanButton.BackColor = Color.Transparent
        Me.StopScanButton.Cursor = Cursors.Hand
        Me.StopScanButton.FlatAppearance.BorderColor = Color.FromArgb(203, 198, 214)
        Me.StopScanButton.FlatAppearance.BorderSize = 0
        Me.StopScanButton.FlatAppearance.MouseDownBackColor = Color.FromArgb(203, 198, 214)
        Me.StopScanButton.FlatAppearance.MouseOverBackColor = Color.Transparent
        Me.StopScanButton.FlatStyle = FlatStyle.Flat
        Me.StopScanButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 12.25!)
        Me.StopScanButton.ForeColor = Color.Maroon
        Me.StopScanButton.Location = New Point(89, 223)
        Me.StopScanButton.Margin = New Padding(1)
        Me.StopScanButton.Name = ResourceStrings.DecodeString(-1519594885)
        Me.StopScanButton.Size = New Size(105, 35)
        Me.StopScanButton.TabIndex = 24
        Me.StopScanButton.Text = ResourceStrings.DecodeString(-1519594860)
        Me.StopScanButton.UseVisualStyleBackColor = False
        '
        'ScanTimeLabel
        '
        Me.ScanTimeLabel.AutoSize = True
        Me.ScanTimeLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 11.0!)
        Me.ScanTimeLabel.ForeColor = Color.DimGray
        Me.ScanTimeLabel.Location = New Point(108, 193)
        Me.ScanTimeLabel.Name = ResourceStrings.DecodeString(-1519594876)
        Me.ScanTimeLabel.Size = New Size(66, 18)
        Me.ScanTimeLabel.TabIndex = 6
        Me.ScanTimeLabel.Text = ResourceStrings.DecodeString(-1519594988)
        '
        'ResolveDuplicatesPage
        '
        Me.ResolveDuplicatesPage.Controls.Add(Me.ResultPanel)
        Me.ResolveDuplicatesPage.Controls.Add(Me.ResultActionPanel)
        Me.ResolveDuplicatesPage.Location = New Point(4, 5)
        Me.ResolveDuplicatesPage.Name = ResourceStrings.DecodeString(-1519594831)
        Me.ResolveDuplicatesPage.Padding = New Padding(5, 10, 3, 3)
        Me.ResolveDuplicatesPage.Size = New Size(888, 530)
        Me.ResolveDuplicatesPage.TabIndex = 2
        Me.ResolveDuplicatesPage.Text = ResourceStrings.DecodeString(-1519594796)
        Me.ResolveDuplicatesPage.UseVisualStyleBackColor = True
        '
        'ResultPanel
        '
        Me.ResultPanel.BackColor = Color.White
        Me.ResultPanel.Controls.Add(Me.FinalResultSplitContainer)
        Me.ResultPanel.Dock = DockStyle.Fill
        Me.ResultPanel.Location = New Point(5, 76)
        Me.ResultPanel.Name = ResourceStrings.DecodeString(-1519594804)
        Me.ResultPanel.Padding = New Padding(2)
        Me.ResultPanel.Size = New Size(184, 12)
        Me.ResultPanel.TabIndex = 1
        '
        'FinalResultSplitContainer
        '
        Me.FinalResultSplitContainer.BackColor = Color.White
        Me.FinalResultSplitContainer.Dock = DockStyle.Fill
        Me.FinalResultSplitContainer.Location = New Point(2, 2)
        Me.FinalResultSplitContainer.Name = ResourceStrings.DecodeString(-1519594753)
        '
        'FinalResultSplitContainer.Panel1
        '
        Me.FinalResultSplitContainer.Panel1.Controls.Add(Me.ScanResultsTabControl)
        Me.FinalResultSplitContainer.Panel1.Controls.Add(Me.ResultSidePanel)
        '
        'FinalResultSplitContainer.Panel2
        '
        Me.FinalResultSplitContainer.Panel2.Controls.Add(Me.StatusPanel)
        Me.FinalResultSplitContainer.Panel2.Controls.Add(Me.PreviewPanel2)
        Me.FinalResultSplitContainer.Size = New Size(180, 8)
        Me.FinalResultSplitContainer.SplitterDistance = 122
        Me.FinalResultSplitContainer.TabIndex = 0
        '
        'ScanResultsTabControl
        '
        Me.ScanResultsTabControl.Controls.Add(Me.FilesListPage)
        Me.ScanResultsTabControl.Controls.Add(Me.FoldersListPage)
        Me.ScanResultsTabControl.Controls.Add(Me.FileTypeListPage)
        Me.ScanResultsTabControl.Dock = DockStyle.Fill
        Me.ScanResultsTabControl.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Bold)
        Me.ScanResultsTabControl.ItemSize = New Size(120, 30)
        Me.ScanResultsTabControl.Location = New Point(0, 0)
        Me.ScanResultsTabControl.Name = ResourceStrings.DecodeString(-1519594774)
        Me.ScanResultsTabControl.SelectedIndex = 0
        Me.ScanResultsTabControl.Size = New Size(122, 0)
        Me.ScanResultsTabControl.SizeMode = TabSizeMode.Fixed
        Me.ScanResultsTabControl.TabIndex = 0
        '
        'FilesListPage
        '
        Me.FilesListPage.Controls.Add(Me.ScanResultGrid)
        Me.FilesListPage.Location = New Point(4, 34)
        Me.FilesListPage.Name = ResourceStrings.DecodeString(-1519595264)
        Me.FilesListPage.Padding = New Padding(3)
        Me.FilesListPage.Size = New Size(114, 0)
        Me.FilesListPage.TabIndex = 0
        Me.FilesListPage.Text = ResourceStrings.DecodeString(-1519595201)
        Me.FilesListPage.UseVisualStyleBackColor = True
        '
        'ScanResultGrid
        '
        Me.ScanResultGrid.AllowUserToAddRows = False
        Me.ScanResultGrid.AllowUserToDeleteRows = False
        Me.ScanResultGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScanResultGrid.Dock = DockStyle.Fill
        Me.ScanResultGrid.Location = New Point(3, 3)
        Me.ScanResultGrid.MultiSelect = False
        Me.ScanResultGrid.Name = ResourceStrings.DecodeString(-1519595179)
        Me.ScanResultGrid.RowHeadersVisible = False
        Me.ScanResultGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.ScanResultGrid.Size = New Size(108, 0)
        Me.ScanResultGrid.TabIndex = 0
        '
        'FoldersListPage
        '
        Me.FoldersListPage.Controls.Add(Me.ScanFoldersGrid)
        Me.FoldersListPage.Location = New Point(4, 34)
        Me.FoldersListPage.Name = ResourceStrings.DecodeString(-1519595200)
        Me.FoldersListPage.Padding = New Padding(3)
        Me.FoldersListPage.Size = New Size(114, 0)
        Me.FoldersListPage.TabIndex = 1
        Me.FoldersListPage.Text = ResourceStrings.DecodeString(-1519595143)
        Me.FoldersListPage.UseVisualStyleBackColor = True
        '
        'ScanFoldersGrid
        '
        Me.ScanFoldersGrid.AllowUserToAddRows = False
        Me.ScanFoldersGrid.AllowUserToDeleteRows = False
        Me.ScanFoldersGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScanFoldersGrid.Dock = DockStyle.Fill
        Me.ScanFoldersGrid.Location = New Point(3, 3)
        Me.ScanFoldersGrid.MultiSelect = False
        Me.ScanFoldersGrid.Name = ResourceStrings.DecodeString(-1519595153)
        Me.ScanFoldersGrid.RowHeadersVisible = False
        Me.ScanFoldersGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.ScanFoldersGrid.Size = New Size(108, 0)
        Me.ScanFoldersGrid.TabIndex = 0
        '
        'FileTypeListPage
        '
        Me.FileTypeListPage.Controls.Add(Me.ResultFileTypesGrid)
        Me.FileTypeListPage.Location = New Point(4, 34)
        Me.FileTypeListPage.Name = ResourceStrings.DecodeString(-1519595135)
        Me.FileTypeListPage.Padding = New Padding(3)
        Me.FileTypeListPage.Size = New Size(114, 0)
        Me.FileTypeListPage.TabIndex = 2
        Me.FileTypeListPage.Text = ResourceStrings.DecodeString(-1519595079)
        Me.FileTypeListPage.UseVisualStyleBackColor = True
        '
        'ResultFileTypesGrid
        '
        Me.ResultFileTypesGrid.AllowUserToAddRows = False
        Me.ResultFileTypesGrid.AllowUserToDeleteRows = False
        Me.ResultFileTypesGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultFileTypesGrid.Dock = DockStyle.Fill
        Me.ResultFileTypesGrid.Location = New Point(3, 3)
        Me.ResultFileTypesGrid.Name = ResourceStrings.DecodeString(-1519595096)
        Me.ResultFileTypesGrid.RowHeadersVisible = False
        Me.ResultFileTypesGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.ResultFileTypesGrid.Size = New Size(108, 0)
        Me.ResultFileTypesGrid.TabIndex = 0
        '
        'ResultSidePanel
        '
        Me.ResultSidePanel.Controls.Add(Me.ResultLayoutPanel)
        Me.ResultSidePanel.Dock = DockStyle.Bottom
        Me.ResultSidePanel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.ResultSidePanel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.ResultSidePanel.Location = New Point(0, -22)
        Me.ResultSidePanel.Margin = New Padding(1, 3, 3, 3)
        Me.ResultSidePanel.Name = ResourceStrings.DecodeString(-1519595070)
        Me.ResultSidePanel.Size = New Size(122, 30)
        Me.ResultSidePanel.TabIndex = 1
        '
        'ResultLayoutPanel
        '
        Me.ResultLayoutPanel.ColumnCount = 8
        Me.ResultLayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 88.0!))
        Me.ResultLayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.ResultLayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120.0!))
        Me.ResultLayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.ResultLayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 88.0!))
        Me.ResultLayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.ResultLayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 88.0!))
        Me.ResultLayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.ResultLayoutPanel.Controls.Add(Me.ScannedCaptionTwentyThree, 0, 0)
        Me.ResultLayoutPanel.Controls.Add(Me.SelectedSizeLabel, 7, 0)
        Me.ResultLayoutPanel.Controls.Add(Me.ScannedFilesResultLabel, 1, 0)
        Me.ResultLayoutPanel.Controls.Add(Me.SelectedSizeCaption, 6, 0)
        Me.ResultLayoutPanel.Controls.Add(Me.ResultCaptionFifteen, 2, 0)
        Me.ResultLayoutPanel.Controls.Add(Me.SelectedCountsLabel, 5, 0)
        Me.ResultLayoutPanel.Controls.Add(Me.OrgDuplicateCountsLabel, 3, 0)
        Me.ResultLayoutPanel.Controls.Add(Me.ResultCaptionEighteen, 4, 0)
        Me.ResultLayoutPanel.Dock = DockStyle.Fill
        Me.ResultLayoutPanel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!)
        Me.ResultLayoutPanel.Location = New Point(0, 0)
        Me.ResultLayoutPanel.Name = ResourceStrings.DecodeString(-1519608825)
        Me.ResultLayoutPanel.RowCount = 1
        Me.ResultLayoutPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.ResultLayoutPanel.Size = New Size(122, 30)
        Me.ResultLayoutPanel.TabIndex = 0
        '
        'ScannedCaptionTwentyThree
        '
        Me.ScannedCaptionTwentyThree.AutoSize = True
        Me.ScannedCaptionTwentyThree.Dock = DockStyle.Left
        Me.ScannedCaptionTwentyThree.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.ScannedCaptionTwentyThree.ForeColor = Color.FromArgb(64, 64, 64)
        Me.ScannedCaptionTwentyThree.Location = New Point(0, 0)
        Me.ScannedCaptionTwentyThree.Margin = New Padding(0)
        Me.ScannedCaptionTwentyThree.Name = ResourceStrings.DecodeString(-1519595024)
        Me.ScannedCaptionTwentyThree.Size = New Size(86, 30)
        Me.ScannedCaptionTwentyThree.TabIndex = 0
        Me.ScannedCaptionTwentyThree.Text = ResourceStrings.DecodeString(-1519594741)
        Me.ScannedCaptionTwentyThree.TextAlign = ContentAlignment.MiddleLeft
        '
        'SelectedSizeLabel
        '
        Me.SelectedSizeLabel.AutoSize = True
        Me.SelectedSizeLabel.Dock = DockStyle.Left
        Me.SelectedSizeLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.SelectedSizeLabel.ForeColor = Color.MediumBlue
        Me.SelectedSizeLabel.Location = New Point(433, 1)
        Me.SelectedSizeLabel.Margin = New Padding(1)
        Me.SelectedSizeLabel.Name = ResourceStrings.DecodeString(-1519595034)
        Me.SelectedSizeLabel.Size = New Size(14, 28)
        Me.SelectedSizeLabel.TabIndex = 7
        Me.SelectedSizeLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.SelectedSizeLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'ScannedFilesResultLabel
        '
        Me.ScannedFilesResultLabel.AutoSize = True
        Me.ScannedFilesResultLabel.Dock = DockStyle.Left
        Me.ScannedFilesResultLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.ScannedFilesResultLabel.ForeColor = Color.MediumBlue
        Me.ScannedFilesResultLabel.Location = New Point(89, 1)
        Me.ScannedFilesResultLabel.Margin = New Padding(1)
        Me.ScannedFilesResultLabel.Name = ResourceStrings.DecodeString(-1519595489)
        Me.ScannedFilesResultLabel.Size = New Size(14, 28)
        Me.ScannedFilesResultLabel.TabIndex = 1
        Me.ScannedFilesResultLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.ScannedFilesResultLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'SelectedSizeCaption
        '
        Me.SelectedSizeCaption.AutoSize = True
        Me.SelectedSizeCaption.Dock = DockStyle.Right
        Me.SelectedSizeCaption.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.SelectedSizeCaption.ForeColor = Color.FromArgb(64, 64, 64)
        Me.SelectedSizeCaption.Location = New Point(351, 0)
        Me.SelectedSizeCaption.Margin = New Padding(0)
        Me.SelectedSizeCaption.Name = ResourceStrings.DecodeString(-1519595470)
        Me.SelectedSizeCaption.Size = New Size(81, 30)
        Me.SelectedSizeCaption.TabIndex = 6
        Me.SelectedSizeCaption.Text = ResourceStrings.DecodeString(-1519595488)
        Me.SelectedSizeCaption.TextAlign = ContentAlignment.MiddleLeft
        '
        'ResultCaptionFifteen
        '
        Me.ResultCaptionFifteen.AutoSize = True
        Me.ResultCaptionFifteen.Dock = DockStyle.Right
        Me.ResultCaptionFifteen.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.ResultCaptionFifteen.ForeColor = Color.FromArgb(64, 64, 64)
        Me.ResultCaptionFifteen.Location = New Point(106, 0)
        Me.ResultCaptionFifteen.Margin = New Padding(0)
        Me.ResultCaptionFifteen.Name = ResourceStrings.DecodeString(-1519595428)
        Me.ResultCaptionFifteen.Size = New Size(118, 30)
        Me.ResultCaptionFifteen.TabIndex = 2
        Me.ResultCaptionFifteen.Text = ResourceStrings.DecodeString(-1519595454)
        Me.ResultCaptionFifteen.TextAlign = ContentAlignment.MiddleLeft
        '
        'SelectedCountsLabel
        '
        Me.SelectedCountsLabel.AutoSize = True
        Me.SelectedCountsLabel.Dock = DockStyle.Left
        Me.SelectedCountsLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.SelectedCountsLabel.ForeColor = Color.MediumBlue
        Me.SelectedCountsLabel.Location = New Point(329, 1)
        Me.SelectedCountsLabel.Margin = New Padding(1)
        Me.SelectedCountsLabel.Name = ResourceStrings.DecodeString(-1519595418)
        Me.SelectedCountsLabel.Size = New Size(14, 28)
        Me.SelectedCountsLabel.TabIndex = 5
        Me.SelectedCountsLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.SelectedCountsLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'OrgDuplicateCountsLabel
        '
        Me.OrgDuplicateCountsLabel.AutoSize = True
        Me.OrgDuplicateCountsLabel.Dock = DockStyle.Left
        Me.OrgDuplicateCountsLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.OrgDuplicateCountsLabel.ForeColor = Color.MediumBlue
        Me.OrgDuplicateCountsLabel.Location = New Point(225, 1)
        Me.OrgDuplicateCountsLabel.Margin = New Padding(1)
        Me.OrgDuplicateCountsLabel.Name = ResourceStrings.DecodeString(-1519595367)
        Me.OrgDuplicateCountsLabel.Size = New Size(14, 28)
        Me.OrgDuplicateCountsLabel.TabIndex = 3
        Me.OrgDuplicateCountsLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.OrgDuplicateCountsLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'ResultCaptionEighteen
        '
        Me.ResultCaptionEighteen.AutoSize = True
        Me.ResultCaptionEighteen.Dock = DockStyle.Right
        Me.ResultCaptionEighteen.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.ResultCaptionEighteen.ForeColor = Color.FromArgb(64, 64, 64)
        Me.ResultCaptionEighteen.Location = New Point(243, 0)
        Me.ResultCaptionEighteen.Margin = New Padding(0)
        Me.ResultCaptionEighteen.Name = ResourceStrings.DecodeString(-1519595344)
        Me.ResultCaptionEighteen.Size = New Size(85, 30)
        Me.ResultCaptionEighteen.TabIndex = 4
        Me.ResultCaptionEighteen.Text = ResourceStrings.DecodeString(-1519595354)
        Me.ResultCaptionEighteen.TextAlign = ContentAlignment.MiddleLeft
        '
        'StatusPanel
        '
        Me.StatusPanel.Controls.Add(Me.PreviewTextBox)
        Me.StatusPanel.Controls.Add(Me.PreviewHostPanel)
        Me.StatusPanel.Controls.Add(Me.PreviewPicture)
        Me.StatusPanel.Dock = DockStyle.Fill
        Me.StatusPanel.Location = New Point(0, 0)
        Me.StatusPanel.Name = ResourceStrings.DecodeString(-1519609515)
        Me.StatusPanel.Padding = New Padding(0, 30, 0, 0)
        Me.StatusPanel.Size = New Size(54, 0)
        Me.StatusPanel.TabIndex = 0
        '
        'PreviewTextBox
        '
        Me.PreviewTextBox.Location = New Point(17, 12)
        Me.PreviewTextBox.Name = ResourceStrings.DecodeString(-1519595299)
        Me.PreviewTextBox.ReadOnly = True
        Me.PreviewTextBox.Size = New Size(74, 63)
        Me.PreviewTextBox.TabIndex = 0
        Me.PreviewTextBox.Text = ""
        Me.PreviewTextBox.Visible = False
        '
        'PreviewHostPanel
        '
        Me.PreviewHostPanel.Location = New Point(19, 118)
        Me.PreviewHostPanel.Name = ResourceStrings.DecodeString(-1519595316)
        Me.PreviewHostPanel.Size = New Size(91, 42)
        Me.PreviewHostPanel.TabIndex = 1
        '
        'PreviewPicture
        '
        Me.PreviewPicture.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.PreviewPicture.ImeMode = ImeMode.NoControl
        Me.PreviewPicture.Location = New Point(116, 63)
        Me.PreviewPicture.Name = ResourceStrings.DecodeString(-1519595266)
        Me.PreviewPicture.Size = New Size(3, 0)
        Me.PreviewPicture.SizeMode = PictureBoxSizeMode.Zoom
        Me.PreviewPicture.TabIndex = 1
        Me.PreviewPicture.TabStop = False
        Me.PreviewPicture.Visible = False
        '
        'PreviewPanel2
        '
        Me.PreviewPanel2.BackColor = Color.Transparent
        Me.PreviewPanel2.Controls.Add(Me.PreviewFileNameLabel)
        Me.PreviewPanel2.Dock = DockStyle.Bottom
        Me.PreviewPanel2.Location = New Point(0, -29)
        Me.PreviewPanel2.Name = ResourceStrings.DecodeString(-1519595288)
        Me.PreviewPanel2.Size = New Size(54, 37)
        Me.PreviewPanel2.TabIndex = 1
        '
        'PreviewFileNameLabel
        '
        Me.PreviewFileNameLabel.Dock = DockStyle.Fill
        Me.PreviewFileNameLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewFileNameLabel.ForeColor = Color.FromArgb(0, 0, 192)
        Me.PreviewFileNameLabel.Location = New Point(0, 0)
        Me.PreviewFileNameLabel.Name = ResourceStrings.DecodeString(-1519593697)
        Me.PreviewFileNameLabel.Size = New Size(54, 37)
        Me.PreviewFileNameLabel.TabIndex = 0
        Me.PreviewFileNameLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'ResultActionPanel
        '
        Me.ResultActionPanel.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Me.ResultActionPanel.BackColor = Color.White
        Me.ResultActionPanel.Controls.Add(Me.PreviewCustomPanel)
        Me.ResultActionPanel.Dock = DockStyle.Top
        Me.ResultActionPanel.ForeColor = Color.Black
        Me.ResultActionPanel.Location = New Point(5, 10)
        Me.ResultActionPanel.Name = ResourceStrings.DecodeString(-1519593679)
        Me.ResultActionPanel.Padding = New Padding(0, 10, 0, 10)
        Me.ResultActionPanel.Size = New Size(184, 66)
        Me.ResultActionPanel.TabIndex = 0
        '
        'PreviewCustomPanel
        '
        Me.PreviewCustomPanel.SetBorderColor(Color.Gray)
        Me.PreviewCustomPanel.Controls.Add(Me.ResolveDuplicatesButton)
        Me.PreviewCustomPanel.Controls.Add(Me.PreviewFilesButton)
        Me.PreviewCustomPanel.Controls.Add(Me.FiltersComboBox)
        Me.PreviewCustomPanel.Controls.Add(Me.ResultFilterLabel)
        Me.PreviewCustomPanel.Controls.Add(Me.ManageScanResultButton)
        Me.PreviewCustomPanel.Controls.Add(Me.DuplicateSelectionButton)
        Me.PreviewCustomPanel.Dock = DockStyle.Fill
        Me.PreviewCustomPanel.SetGradientEndColor(Color.LightSteelBlue)
        Me.PreviewCustomPanel.SetGradientStartColor(Color.Snow)
        Me.PreviewCustomPanel.SetImage(Nothing)
        Me.PreviewCustomPanel.SetImageLocation(New Point(4, 4))
        Me.PreviewCustomPanel.Location = New Point(0, 10)
        Me.PreviewCustomPanel.Name = ResourceStrings.DecodeString(-1519593689)
        Me.PreviewCustomPanel.SetShadowOffset(6)
        Me.PreviewCustomPanel.SetCornerRadius(4)
        Me.PreviewCustomPanel.Size = New Size(184, 46)
        Me.PreviewCustomPanel.TabIndex = 0
        '
        'ResolveDuplicatesButton
        '
        Me.ResolveDuplicatesButton.BackColor = Color.Transparent
        Me.ResolveDuplicatesButton.Cursor = Cursors.Hand
        Me.ResolveDuplicatesButton.FlatAppearance.BorderSize = 0
        Me.ResolveDuplicatesButton.FlatAppearance.MouseOverBackColor = Color.PowderBlue
        Me.ResolveDuplicatesButton.FlatStyle = FlatStyle.Flat
        Me.ResolveDuplicatesButton.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.ResolveDuplicatesButton.ForeColor = Color.FromArgb(144, 126, 18)
        Me.ResolveDuplicatesButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593648)), Image)
        Me.ResolveDuplicatesButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.ResolveDuplicatesButton.Location = New Point(633, 8)
        Me.ResolveDuplicatesButton.Name = ResourceStrings.DecodeString(-1519593614)
        Me.ResolveDuplicatesButton.Padding = New Padding(5, 0, 5, 0)
        Me.ResolveDuplicatesButton.Size = New Size(169, 27)
        Me.ResolveDuplicatesButton.TabIndex = 4
        Me.ResolveDuplicatesButton.Text = ResourceStrings.DecodeString(-1519593578)
        Me.ResolveDuplicatesButton.TextAlign = ContentAlignment.MiddleRight
        Me.ResolveDuplicatesButton.UseVisualStyleBackColor = False
        '
        'PreviewFilesButton
        '
        Me.PreviewFilesButton.BackColor = Color.Transparent
        Me.PreviewFilesButton.Cursor = Cursors.Hand
        Me.PreviewFilesButton.FlatAppearance.BorderSize = 0
        Me.PreviewFilesButton.FlatAppearance.MouseOverBackColor = Color.PowderBlue
        Me.PreviewFilesButton.FlatStyle = FlatStyle.Flat
        Me.PreviewFilesButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593586)), Image)
        Me.PreviewFilesButton.Location = New Point(817, 8)
        Me.PreviewFilesButton.Name = ResourceStrings.DecodeString(-1519593555)
        Me.PreviewFilesButton.Size = New Size(45, 23)
        Me.PreviewFilesButton.TabIndex = 5
        Me.PreviewFilesButton.UseVisualStyleBackColor = False
        '
        'FiltersComboBox
        '
        Me.FiltersComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.FiltersComboBox.FlatStyle = FlatStyle.Popup
        Me.FiltersComboBox.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.FiltersComboBox.ForeColor = Color.Navy
        Me.FiltersComboBox.FormattingEnabled = True
        Me.FiltersComboBox.Location = New Point(79, 10)
        Me.FiltersComboBox.Name = ResourceStrings.DecodeString(-1519593510)
        Me.FiltersComboBox.Size = New Size(149, 22)
        Me.FiltersComboBox.TabIndex = 1
        '
        'ResultFilterLabel
        '
        Me.ResultFilterLabel.AutoSize = True
        Me.ResultFilterLabel.BackColor = Color.Transparent
        Me.ResultFilterLabel.ForeColor = Color.Navy
        Me.ResultFilterLabel.Location = New Point(6, 14)
        Me.ResultFilterLabel.Name = ResourceStrings.DecodeString(-1519593484)
        Me.ResultFilterLabel.Size = New Size(71, 13)
        Me.ResultFilterLabel.TabIndex = 0
        Me.ResultFilterLabel.Text = ResourceStrings.DecodeString(-1519593496)
        '
        'ManageScanResultButton
        '
        Me.ManageScanResultButton.BackColor = Color.Transparent
        Me.ManageScanResultButton.Cursor = Cursors.Hand
        Me.ManageScanResultButton.FlatAppearance.BorderSize = 0
        Me.ManageScanResultButton.FlatAppearance.MouseOverBackColor = Color.PowderBlue
        Me.ManageScanResultButton.FlatStyle = FlatStyle.Flat
        Me.ManageScanResultButton.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.ManageScanResultButton.ForeColor = Color.Navy
        Me.ManageScanResultButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593977)), Image)
        Me.ManageScanResultButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.ManageScanResultButton.Location = New Point(237, 8)
        Me.ManageScanResultButton.Name = ResourceStrings.DecodeString(-1519593946)
        Me.ManageScanResultButton.Padding = New Padding(11, 0, 11, 0)
        Me.ManageScanResultButton.Size = New Size(169, 27)
        Me.ManageScanResultButton.TabIndex = 2
        Me.ManageScanResultButton.Text = ResourceStrings.DecodeString(-1519593893)
        Me.ManageScanResultButton.TextAlign = ContentAlignment.MiddleRight
        Me.ManageScanResultButton.UseVisualStyleBackColor = False
        '
        'DuplicateSelectionButton
        '
        Me.DuplicateSelectionButton.BackColor = Color.Transparent
        Me.DuplicateSelectionButton.Cursor = Cursors.Hand
        Me.DuplicateSelectionButton.FlatAppearance.BorderColor = Color.Gainsboro
        Me.DuplicateSelectionButton.FlatAppearance.BorderSize = 0
        Me.DuplicateSelectionButton.FlatAppearance.MouseOverBackColor = Color.PowderBlue
        Me.DuplicateSelectionButton.FlatStyle = FlatStyle.Flat
        Me.DuplicateSelectionButton.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.DuplicateSelectionButton.ForeColor = Color.ForestGreen
        Me.DuplicateSelectionButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593870)), Image)
        Me.DuplicateSelectionButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.DuplicateSelectionButton.Location = New Point(450, 8)
        Me.DuplicateSelectionButton.Name = ResourceStrings.DecodeString(-1519593825)
        Me.DuplicateSelectionButton.Padding = New Padding(5, 0, 5, 0)
        Me.DuplicateSelectionButton.Size = New Size(169, 27)
        Me.DuplicateSelectionButton.TabIndex = 3
        Me.DuplicateSelectionButton.Text = ResourceStrings.DecodeString(-1519593806)
        Me.DuplicateSelectionButton.TextAlign = ContentAlignment.MiddleRight
        Me.DuplicateSelectionButton.UseVisualStyleBackColor = False
        '
        'UpperHeaderPanel
        '
        Me.UpperHeaderPanel.BackColor = Color.LightSteelBlue
        Me.UpperHeaderPanel.BackgroundImage = ImageResources.GetHeaderBackground()
        Me.UpperHeaderPanel.BackgroundImageLayout = ImageLayout.Stretch
        Me.UpperHeaderPanel.Controls.Add(Me.SettingsRadio)
        Me.UpperHeaderPanel.Controls.Add(Me.ProgressRadio)
        Me.UpperHeaderPanel.Controls.Add(Me.ResolveRadio)
        Me.UpperHeaderPanel.Controls.Add(Me.HeaderCaptionEight)
        Me.UpperHeaderPanel.Controls.Add(Me.LogoPicture)
        Me.UpperHeaderPanel.Controls.Add(Me.MinimizeButton)
        Me.UpperHeaderPanel.Controls.Add(Me.RestoreButton)
        Me.UpperHeaderPanel.Controls.Add(Me.CloseButton)
        Me.UpperHeaderPanel.Controls.Add(Me.HelpButton2)
        Me.UpperHeaderPanel.Controls.Add(Me.SettingsButton)
        Me.UpperHeaderPanel.Controls.Add(Me.HeaderCaptionTen)
        Me.UpperHeaderPanel.Dock = DockStyle.Top
        Me.UpperHeaderPanel.Location = New Point(2, 2)
        Me.UpperHeaderPanel.Name = ResourceStrings.DecodeString(-1519593776)
        Me.UpperHeaderPanel.Size = New Size(896, 84)
        Me.UpperHeaderPanel.TabIndex = 0
        '
        'SettingsRadio
        '
        Me.SettingsRadio.Appearance = Appearance.Button
        Me.SettingsRadio.BackColor = Color.Transparent
        Me.SettingsRadio.BackgroundImageLayout = ImageLayout.Stretch
        Me.SettingsRadio.Checked = True
        Me.SettingsRadio.Cursor = Cursors.Hand
        Me.SettingsRadio.FlatAppearance.BorderSize = 0
        Me.SettingsRadio.FlatAppearance.MouseOverBackColor = Color.Lavender
        Me.SettingsRadio.FlatStyle = FlatStyle.Flat
        Me.SettingsRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsRadio.ForeColor = Color.Black
        Me.SettingsRadio.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593778)), Image)
        Me.SettingsRadio.ImageAlign = ContentAlignment.TopCenter
        Me.SettingsRadio.Location = New Point(318, 23)
        Me.SettingsRadio.Name = ResourceStrings.DecodeString(-1519593758)
        Me.SettingsRadio.Padding = New Padding(0, 0, 0, 1)
        Me.SettingsRadio.Size = New Size(119, 65)
        Me.SettingsRadio.TabIndex = 0
        Me.SettingsRadio.TabStop = True
        Me.SettingsRadio.Text = ResourceStrings.DecodeString(-1519615442)
        Me.SettingsRadio.TextAlign = ContentAlignment.BottomCenter
        Me.SettingsRadio.UseVisualStyleBackColor = False
        '
        'ProgressRadio
        '
        Me.ProgressRadio.Appearance = Appearance.Button
        Me.ProgressRadio.BackColor = Color.Transparent
        Me.ProgressRadio.BackgroundImageLayout = ImageLayout.Stretch
        Me.ProgressRadio.Cursor = Cursors.Hand
        Me.ProgressRadio.FlatAppearance.BorderSize = 0
        Me.ProgressRadio.FlatAppearance.MouseOverBackColor = Color.Lavender
        Me.ProgressRadio.FlatStyle = FlatStyle.Flat
        Me.ProgressRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.ProgressRadio.ForeColor = Color.White
        Me.ProgressRadio.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594216)), Image)
        Me.ProgressRadio.ImageAlign = ContentAlignment.TopCenter
        Me.ProgressRadio.Location = New Point(468, 23)
        Me.ProgressRadio.Name = ResourceStrings.DecodeString(-1519594180)
        Me.ProgressRadio.Padding = New Padding(0, 0, 0, 1)
        Me.ProgressRadio.Size = New Size(119, 65)
        Me.ProgressRadio.TabIndex = 0
        Me.ProgressRadio.TabStop = True
        Me.ProgressRadio.Text = ResourceStrings.DecodeString(-1519604137)
        Me.ProgressRadio.TextAlign = ContentAlignment.BottomCenter
        Me.ProgressRadio.UseVisualStyleBackColor = False
        '
        'ResolveRadio
        '
        Me.ResolveRadio.Appearance = Appearance.Button
        Me.ResolveRadio.BackColor = Color.Transparent
        Me.ResolveRadio.BackgroundImageLayout = ImageLayout.Stretch
        Me.ResolveRadio.Cursor = Cursors.Hand
        Me.ResolveRadio.FlatAppearance.BorderSize = 0
        Me.ResolveRadio.FlatAppearance.MouseOverBackColor = Color.Lavender
        Me.ResolveRadio.FlatStyle = FlatStyle.Flat
        Me.ResolveRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.ResolveRadio.ForeColor = Color.White
        Me.ResolveRadio.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594198)), Image)
        Me.ResolveRadio.ImageAlign = ContentAlignment.TopCenter
        Me.ResolveRadio.Location = New Point(617, 23)
        Me.ResolveRadio.Name = ResourceStrings.DecodeString(-1519594161)
        Me.ResolveRadio.Padding = New Padding(0, 0, 0, 1)
        Me.ResolveRadio.Size = New Size(119, 65)
        Me.ResolveRadio.TabIndex = 0
        Me.ResolveRadio.TabStop = True
        Me.ResolveRadio.Text = ResourceStrings.DecodeString(-1519601690)
        Me.ResolveRadio.TextAlign = ContentAlignment.BottomCenter
        Me.ResolveRadio.UseVisualStyleBackColor = False
        '
        'HeaderCaptionEight
        '
        Me.HeaderCaptionEight.AutoSize = True
        Me.HeaderCaptionEight.BackColor = Color.Transparent
        Me.HeaderCaptionEight.Font = New Font(ResourceStrings.DecodeString(-1519606431), 12.0!)
        Me.HeaderCaptionEight.ForeColor = Color.WhiteSmoke
        Me.HeaderCaptionEight.Location = New Point(100, 48)
        Me.HeaderCaptionEight.Name = ResourceStrings.DecodeString(-1519615550)
        Me.HeaderCaptionEight.Size = New Size(109, 19)
        Me.HeaderCaptionEight.TabIndex = 5
        Me.HeaderCaptionEight.Text = ResourceStrings.DecodeString(-1519594118)
        '
        'LogoPicture
        '
        Me.LogoPicture.BackColor = Color.Transparent
        Me.LogoPicture.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594093)), Image)
        Me.LogoPicture.BackgroundImageLayout = ImageLayout.Stretch
        Me.LogoPicture.Location = New Point(3, 2)
        Me.LogoPicture.Name = ResourceStrings.DecodeString(-1519594051)
        Me.LogoPicture.Size = New Size(93, 81)
        Me.LogoPicture.TabIndex = 23
        Me.LogoPicture.TabStop = False
        '
        'MinimizeButton
        '
        Me.MinimizeButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.MinimizeButton.BackColor = Color.Transparent
        Me.MinimizeButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594065)), Image)
        Me.MinimizeButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.MinimizeButton.Cursor = Cursors.Hand
        Me.MinimizeButton.FlatAppearance.BorderSize = 0
        Me.MinimizeButton.FlatAppearance.MouseOverBackColor = Color.RoyalBlue
        Me.MinimizeButton.FlatStyle = FlatStyle.Flat
        Me.MinimizeButton.Location = New Point(833, 5)
        Me.MinimizeButton.Name = ResourceStrings.DecodeString(-1519594040)
        Me.MinimizeButton.Size = New Size(17, 14)
        Me.MinimizeButton.TabIndex = 0
        Me.MinimizeButton.UseVisualStyleBackColor = False
        '
        'RestoreButton
        '
        Me.RestoreButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.RestoreButton.BackColor = Color.Transparent
        Me.RestoreButton.BackgroundImage = ImageResources.GetRestoreIcon()
        Me.RestoreButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.RestoreButton.Cursor = Cursors.Hand
        Me.RestoreButton.FlatAppearance.BorderSize = 0
        Me.RestoreButton.FlatAppearance.MouseOverBackColor = Color.RoyalBlue
        Me.RestoreButton.FlatStyle = FlatStyle.Flat
        Me.RestoreButton.Location = New Point(853, 6)
        Me.RestoreButton.Name = ResourceStrings.DecodeString(-1519594011)
        Me.RestoreButton.Size = New Size(17, 14)
        Me.RestoreButton.TabIndex = 1
        Me.RestoreButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.CloseButton.BackColor = Color.LightCoral
        Me.CloseButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594473)), Image)
        Me.CloseButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.CloseButton.Cursor = Cursors.Hand
        Me.CloseButton.FlatAppearance.BorderSize = 0
        Me.CloseButton.FlatAppearance.MouseOverBackColor = Color.LightCoral
        Me.CloseButton.FlatStyle = FlatStyle.Flat
        Me.CloseButton.Location = New Point(873, 4)
        Me.CloseButton.Name = ResourceStrings.DecodeString(-1519608940)
        Me.CloseButton.Size = New Size(17, 16)
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'HelpButton2
        '
        Me.HelpButton2.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.HelpButton2.BackColor = Color.Transparent
        Me.HelpButton2.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594441)), Image)
        Me.HelpButton2.BackgroundImageLayout = ImageLayout.Zoom
        Me.HelpButton2.Cursor = Cursors.Hand
        Me.HelpButton2.FlatAppearance.BorderSize = 0
        Me.HelpButton2.FlatAppearance.MouseOverBackColor = Color.RoyalBlue
        Me.HelpButton2.FlatStyle = FlatStyle.Flat
        Me.HelpButton2.Location = New Point(843, 57)
        Me.HelpButton2.Name = ResourceStrings.DecodeString(-1519594412)
        Me.HelpButton2.Size = New Size(19, 20)
        Me.HelpButton2.TabIndex = 9
        Me.HelpButton2.UseVisualStyleBackColor = False
        '
        'SettingsButton
        '
        Me.SettingsButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.SettingsButton.BackColor = Color.Transparent
        Me.SettingsButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594427)), Image)
        Me.SettingsButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.SettingsButton.Cursor = Cursors.Hand
        Me.SettingsButton.FlatAppearance.BorderSize = 0
        Me.SettingsButton.FlatAppearance.MouseOverBackColor = Color.RoyalBlue
        Me.SettingsButton.FlatStyle = FlatStyle.Flat
        Me.SettingsButton.Location = New Point(870, 58)
        Me.SettingsButton.Name = ResourceStrings.DecodeString(-1519594394)
        Me.SettingsButton.Size = New Size(20, 17)
        Me.SettingsButton.TabIndex = 10
        Me.SettingsButton.UseVisualStyleBackColor = False
        '
        'HeaderCaptionTen
        '
        Me.HeaderCaptionTen.AutoSize = True
        Me.HeaderCaptionTen.BackColor = Color.Transparent
        Me.HeaderCaptionTen.Font = New Font(ResourceStrings.DecodeString(-1519606431), 16.0!)
        Me.HeaderCaptionTen.ForeColor = Color.Linen
        Me.HeaderCaptionTen.Location = New Point(116, 21)
        Me.HeaderCaptionTen.Name = ResourceStrings.DecodeString(-1519594349)
        Me.HeaderCaptionTen.Size = New Size(73, 25)
        Me.HeaderCaptionTen.TabIndex = 3
        Me.HeaderCaptionTen.Text = ResourceStrings.DecodeString(-1519594367)
        '
        'Frm_DupFinder
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = Color.FromArgb(0, 0, 64)
        Me.BackgroundImageLayout = ImageLayout.Stretch
        Me.ClientSize = New Size(900, 650)
        Me.Controls.Add(Me.OptionsHostPanel)
        Me.Controls.Add(Me.ContentPanel2)
        Me.Controls.Add(Me.UpperHeaderPanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Icon = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594316)), Icon)
        Me.MinimumSize = New Size(900, 650)
        Me.Name = ResourceStrings.DecodeString(-1519611121)
        Me.Padding = New Padding(2)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.DecodeString(-1519610545)
        Me.FilesActionsMenu.ResumeLayout(False)
        Me.ContentPanel2.ResumeLayout(False)
        Me.StatusStripBar.ResumeLayout(False)
        Me.StatusStripBar.PerformLayout()
        Me.HelpMenu.ResumeLayout(False)
        Me.DuplicateSelectionMenu.ResumeLayout(False)
        Me.ImportExportListMenu.ResumeLayout(False)
        Me.OptionsHostPanel.ResumeLayout(False)
        Me.ScanSwitchTabs.ResumeLayout(False)
        Me.ScanSettingsPage.ResumeLayout(False)
        Me.ScanFiltersPanel.ResumeLayout(False)
        Me.FirstGroupBox.ResumeLayout(False)
        Me.HeaderBarPanel.ResumeLayout(False)
        Me.HeaderBarPanel.PerformLayout()
        CType(Me.StatusBubblePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FileTypesPanel.ResumeLayout(False)
        Me.SecondGroupBox.ResumeLayout(False)
        Me.SecondGroupBox.PerformLayout()
        Me.ScanFileSizeCheckBox.ResumeLayout(False)
        Me.ScanFileSizeCheckBox.PerformLayout()
        CType(Me.FileSizeToNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSizeFromNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScanFileDatesCheckBox.ResumeLayout(False)
        Me.ScanFileDatesCheckBox.PerformLayout()
        Me.ScanTypePanel.ResumeLayout(False)
        Me.HeaderCustomPanel.ResumeLayout(False)
        Me.HeaderCustomPanel.PerformLayout()
        Me.FoldersPanel.ResumeLayout(False)
        Me.ThirdGroupBox.ResumeLayout(False)
        Me.ManageFoldersPanel.ResumeLayout(False)
        Me.FoldersTabControl.ResumeLayout(False)
        Me.IncludedPage.ResumeLayout(False)
        Me.ExcludedPage.ResumeLayout(False)
        Me.ToolsPanel.ResumeLayout(False)
        Me.ScanProgressPage.ResumeLayout(False)
        Me.FourthGroupBox.ResumeLayout(False)
        Me.FourthGroupBox.PerformLayout()
        Me.PieChartPanel.ResumeLayout(False)
        CType(Me.PieChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScanTypeMessagePanel.ResumeLayout(False)
        Me.ScanTypeMessagePanel.PerformLayout()
        Me.FileList.ResumeLayout(False)
        Me.FileList.PerformLayout()
        Me.ScanResultCountsPanel.ResumeLayout(False)
        Me.ScanResultCountsPanel.PerformLayout()
        Me.ScanResultLayoutPanel.ResumeLayout(False)
        Me.ScanResultLayoutPanel.PerformLayout()
        Me.ScanStatsPanel.ResumeLayout(False)
        Me.ScanStatsPanel.PerformLayout()
        Me.ProgressIndicatorControl.ResumeLayout(False)
        Me.ProgressIndicatorControl.PerformLayout()
        Me.ResolveDuplicatesPage.ResumeLayout(False)
        Me.ResultPanel.ResumeLayout(False)
        Me.FinalResultSplitContainer.Panel1.ResumeLayout(False)
        Me.FinalResultSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.FinalResultSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FinalResultSplitContainer.ResumeLayout(False)
        Me.ScanResultsTabControl.ResumeLayout(False)
        Me.FilesListPage.ResumeLayout(False)
        CType(Me.ScanResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FoldersListPage.ResumeLayout(False)
        CType(Me.ScanFoldersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FileTypeListPage.ResumeLayout(False)
        CType(Me.ResultFileTypesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultSidePanel.ResumeLayout(False)
        Me.ResultLayoutPanel.ResumeLayout(False)
        Me.ResultLayoutPanel.PerformLayout()
        Me.StatusPanel.ResumeLayout(False)
        CType(Me.PreviewPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreviewPanel2.ResumeLayout(False)
        Me.ResultActionPanel.ResumeLayout(False)
        Me.PreviewCustomPanel.ResumeLayout(False)
        Me.PreviewCustomPanel.PerformLayout()
        Me.UpperHeaderPanel.ResumeLayout(False)
        Me.UpperHeaderPanel.PerformLayout()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    ' The controls that InitializeComponent creates.
    Friend WithEvents ToolbarImages As ImageList
    Friend WithEvents ToolbarSeparator1 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator2 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator3 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator4 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator5 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator12 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator11 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator13 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator7 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator16 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator6 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator15 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator14 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator8 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator9 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator10 As ToolStripSeparator
    Friend WithEvents ListImages As ImageList
    Friend WithEvents ContentPanel2 As Panel
    Friend WithEvents StatusLabel As ToolStripStatusLabel
    Friend WithEvents OptionsDropDown As ToolStripDropDownButton
    Friend WithEvents MenuItem24 As ToolStripMenuItem
    Friend WithEvents MenuItem25 As ToolStripMenuItem
    Friend WithEvents MenuItem28 As ToolStripMenuItem
    Friend WithEvents MenuItem29 As ToolStripMenuItem
    Friend WithEvents OptionsHostPanel As Panel
    Friend WithEvents FileList As DoubleBufferedTablePanel

End Class
