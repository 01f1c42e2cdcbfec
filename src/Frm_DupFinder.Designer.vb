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
        Me.ScanWorker = New System.ComponentModel.BackgroundWorker()
        Me.ProgressTimer = New System.Windows.Forms.Timer(Me.ComponentContainer)
        Me.ResultsContextMenu2 = New ContextMenuStrip(Me.ComponentContainer)
        Me.MenuItem18 = New ToolStripMenuItem()
        Me.MenuItem19 = New ToolStripMenuItem()
        Me.ToolbarSeparator12 = New ToolStripSeparator()
        Me.MenuItem1 = New ToolStripMenuItem()
        Me.MenuItem2 = New ToolStripMenuItem()
        Me.ToolbarSeparator11 = New ToolStripSeparator()
        Me.MenuItem20 = New ToolStripMenuItem()
        Me.ToolbarSeparator13 = New ToolStripSeparator()
        Me.MenuItem15 = New ToolStripMenuItem()
        Me.MenuItem6 = New ToolStripMenuItem()
        Me.MenuItem7 = New ToolStripMenuItem()
        Me.MenuItem8 = New ToolStripMenuItem()
        Me.ToolbarSeparator7 = New ToolStripSeparator()
        Me.MenuItem9 = New ToolStripMenuItem()
        Me.MenuItem10 = New ToolStripMenuItem()
        Me.MenuItem23 = New ToolStripMenuItem()
        Me.ToolbarSeparator16 = New ToolStripSeparator()
        Me.MenuItem21 = New ToolStripMenuItem()
        Me.MenuItem3 = New ToolStripMenuItem()
        Me.ToolbarSeparator6 = New ToolStripSeparator()
        Me.MenuItem4 = New ToolStripMenuItem()
        Me.MenuItem5 = New ToolStripMenuItem()
        Me.ToolbarSeparator15 = New ToolStripSeparator()
        Me.MenuItem22 = New ToolStripMenuItem()
        Me.ToolbarSeparator14 = New ToolStripSeparator()
        Me.ToolbarSeparator8 = New ToolStripSeparator()
        Me.MenuItem11 = New ToolStripMenuItem()
        Me.MenuItem17 = New ToolStripMenuItem()
        Me.ToolbarSeparator9 = New ToolStripSeparator()
        Me.MenuItem12 = New ToolStripMenuItem()
        Me.MenuItem13 = New ToolStripMenuItem()
        Me.ToolbarSeparator10 = New ToolStripSeparator()
        Me.MenuItem14 = New ToolStripMenuItem()
        Me.MenuItem16 = New ToolStripMenuItem()
        Me.ListImages = New ImageList(Me.ComponentContainer)
        Me.HelpTooltip = New ToolTip(Me.ComponentContainer)
        Me.ContentPanel2 = New Panel()
        Me.StatusBar = New StatusStrip()
        Me.StatusLabel = New ToolStripStatusLabel()
        Me.OptionsDropDown = New ToolStripDropDownButton()
        Me.MenuItem24 = New ToolStripMenuItem()
        Me.MenuItem25 = New ToolStripMenuItem()
        Me.StatusLabel22 = New ToolStripStatusLabel()
        Me.StatusLabel3 = New ToolStripStatusLabel()
        Me.ListContextMenu = New ContextMenuStrip(Me.ComponentContainer)
        Me.MenuItem26 = New ToolStripMenuItem()
        Me.ToolbarSeparator17 = New ToolStripSeparator()
        Me.MenuItem27 = New ToolStripMenuItem()
        Me.ToolbarSeparator18 = New ToolStripSeparator()
        Me.MenuItem28 = New ToolStripMenuItem()
        Me.MenuItem29 = New ToolStripMenuItem()
        Me.ToolbarSeparator19 = New ToolStripSeparator()
        Me.MenuItem30 = New ToolStripMenuItem()
        Me.ContextMenu2 = New ContextMenuStrip(Me.ComponentContainer)
        Me.MenuItem31 = New ToolStripMenuItem()
        Me.MenuItem32 = New ToolStripMenuItem()
        Me.MenuItem33 = New ToolStripMenuItem()
        Me.MenuItem34 = New ToolStripMenuItem()
        Me.MenuItem35 = New ToolStripMenuItem()
        Me.MenuItem36 = New ToolStripMenuItem()
        Me.ToolbarSeparator20 = New ToolStripSeparator()
        Me.MenuItem37 = New ToolStripMenuItem()
        Me.ScanMenuItem = New ToolStripMenuItem()
        Me.ResultsContextMenu = New ContextMenuStrip(Me.ComponentContainer)
        Me.ClearMenuItem = New ToolStripMenuItem()
        Me.ExportMenuItem = New ToolStripMenuItem()
        Me.OptionsHostPanel = New Panel()
        Me.CheckVersionWorker = New System.ComponentModel.BackgroundWorker()
        Me.StatusDetailLabel = New ToolStripStatusLabel()
        Me.VersionStatusLabel = New ToolStripStatusLabel()
        Me.ScanSettings = New SilentTabControl()
        Me.ResultsTab = New TabPage()
        Me.DetailPanel = New Panel()
        Me.OutputGroup = New GroupBox()
        Me.HeaderPanel = New Panel()
        Me.StatusLabel2 = New Label()
        Me.LogoPictureBox = New PictureBox()
        Me.BrowseButton = New Button()
        Me.OptionsPanel = New Panel()
        Me.SortGroup = New GroupBox()
        Me.SizeLabel = New Label()
        Me.FolderLabel = New Label()
        Me.StopButton = New Button()
        Me.StartButton = New Button()
        Me.ExcludeTextBox = New TextBox()
        Me.SearchTextBox = New TextBox()
        Me.ScanProgress = New FilterGroupBox(Me.ComponentContainer)
        Me.MinSizeUpDown = New NumericUpDown()
        Me.HashAlgorithmComboBox = New ComboBox()
        Me.FolderComboBox = New ComboBox()
        Me.ThresholdUpDown = New NumericUpDown()
        Me.HashProgress = New FilterGroupBox(Me.ComponentContainer)
        Me.ExactMatchRadio = New RadioButton()
        Me.FromDatePicker = New DateTimePicker()
        Me.FromLabel = New Label()
        Me.ToDatePicker = New DateTimePicker()
        Me.AllFilesRadio = New RadioButton()
        Me.SizeHeaderLabel = New Label()
        Me.FilterPanel = New Panel()
        Me.Comparer = New GradientBorderPanel(Me.ComponentContainer)
        Me.TypeLabel = New Label()
        Me.ByNameRadio = New RadioButton()
        Me.ByContentRadio = New RadioButton()
        Me.ByDateRadio = New RadioButton()
        Me.HelpLinkLabel = New LinkLabel()
        Me.ResultsPanel = New Panel()
        Me.FiltersGroup = New GroupBox()
        Me.PreviewPanel = New Panel()
        Me.ProgressPanel = New Panel()
        Me.DeleteButton = New Button()
        Me.MoveButton = New Button()
        Me.SelectAllButton = New Button()
        Me.MainTabControl = New TabControl()
        Me.SettingsTab = New TabPage()
        Me.DropZone = New DoubleBufferedListView(Me.ComponentContainer)
        Me.NameColumn = New ColumnHeader()
        Me.DetailsTab = New TabPage()
        Me.DropTarget = New DoubleBufferedListView(Me.ComponentContainer)
        Me.PathColumn = New ColumnHeader()
        Me.LegendCanvas = New ContainerPanel(Me.ComponentContainer)
        Me.RescanButton = New Button()
        Me.CloseButton2 = New Button()
        Me.HelpButton = New Button()
        Me.ExcludeTab = New TabPage()
        Me.SummaryGroupBox = New GroupBox()
        Me.FilterLabel = New Label()
        Me.ProgressLabel = New Label()
        Me.SaveButton = New Button()
        Me.PieChartPanel = New ContainerPanel(Me.ComponentContainer)
        Me.DuplicatesChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.HashEngine = New GradientBorderPanel(Me.ComponentContainer)
        Me.FileList = New DoubleBufferedTablePanel(Me.ComponentContainer)
        Me.ScanStatusLabel = New Label()
        Me.WastedLabel = New Label()
        Me.TotalLabel = New Label()
        Me.SortLabel = New Label()
        Me.ElapsedTimeLabel = New Label()
        Me.SummaryLabel = New Label()
        Me.ThumbCanvas = New ContainerPanel(Me.ComponentContainer)
        Me.StatusTextLabel = New Label()
        Me.TipLabel = New Label()
        Me.HashList = New DoubleBufferedTablePanel(Me.ComponentContainer)
        Me.ErrorLabel = New Label()
        Me.WarningLabel = New Label()
        Me.InfoLabel = New Label()
        Me.CountLabel = New Label()
        Me.FilesFoundLabel = New Label()
        Me.SizeValueLabel = New Label()
        Me.BytesLabel = New Label()
        Me.DateLabel = New Label()
        Me.NameLabel = New Label()
        Me.DuplicatesLabel = New Label()
        Me.GroupLabel = New Label()
        Me.WastedSpaceLabel = New Label()
        Me.PreviewCanvas = New ContainerPanel(Me.ComponentContainer)
        Me.ElapsedLabel = New Label()
        Me.ChartTitleLabel = New Label()
        Me.HashLabel = New Label()
        Me.ProgressTracker = New GaugePanel()
        Me.StopScanButton = New Button()
        Me.OpenFolderButton = New Button()
        Me.ChartLegendLabel = New Label()
        Me.LogTab = New TabPage()
        Me.ToolbarPanel = New Panel()
        Me.MainSplitContainer = New SplitContainer()
        Me.ResultTabControl = New TabControl()
        Me.HistoryTab = New TabPage()
        Me.ExclusionGrid = New DataGridView()
        Me.ResultsGridTab = New TabPage()
        Me.DuplicateGrid = New DataGridView()
        Me.PreviewTab = New TabPage()
        Me.FileGrid = New DataGridView()
        Me.BrowsePanel = New Panel()
        Me.LayoutPanel = New TableLayoutPanel()
        Me.TitleLabel = New Label()
        Me.GridCountLabel = New Label()
        Me.GridSizeLabel = New Label()
        Me.PathLabel = New Label()
        Me.GridHashLabel = New Label()
        Me.GridDateLabel = New Label()
        Me.GridTypeLabel = New Label()
        Me.GridNameLabel = New Label()
        Me.StatusPanel = New Panel()
        Me.DetailsBox = New RichTextBox()
        Me.PreviewHostPanel = New Panel()
        Me.Thumbnail = New PictureBox()
        Me.InfoPanel = New Panel()
        Me.HoverLabel = New Label()
        Me.ActionPanel = New Panel()
        Me.Scanner = New GradientBorderPanel(Me.ComponentContainer)
        Me.ScanButton = New Button()
        Me.CancelScanButton = New Button()
        Me.FolderCombo = New ComboBox()
        Me.FolderCaptionLabel = New Label()
        Me.FolderBrowseButton = New Button()
        Me.SelectAllFilesButton = New Button()
        Me.MouseCanvas = New ContainerPanel(Me.ComponentContainer)
        Me.RadioSelected = New RadioButton()
        Me.RadioDuplicates = New RadioButton()
        Me.RadioAll = New RadioButton()
        Me.NoteLabel = New Label()
        Me.LogoPicture = New PictureBox()
        Me.ExportButton = New Button()
        Me.SaveReportButton = New Button()
        Me.OpenButton = New Button()
        Me.MoveFilesButton = New Button()
        Me.DeleteFilesButton = New Button()
        Me.OptionsLabel = New Label()
        Me.ResultsContextMenu2.SuspendLayout()
        Me.ContentPanel2.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.ListContextMenu.SuspendLayout()
        Me.ContextMenu2.SuspendLayout()
        Me.ResultsContextMenu.SuspendLayout()
        Me.OptionsHostPanel.SuspendLayout()
        Me.ScanSettings.SuspendLayout()
        Me.ResultsTab.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        Me.OutputGroup.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsPanel.SuspendLayout()
        Me.SortGroup.SuspendLayout()
        Me.ScanProgress.SuspendLayout()
        CType(Me.MinSizeUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThresholdUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HashProgress.SuspendLayout()
        Me.FilterPanel.SuspendLayout()
        Me.Comparer.SuspendLayout()
        Me.ResultsPanel.SuspendLayout()
        Me.FiltersGroup.SuspendLayout()
        Me.ProgressPanel.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.SettingsTab.SuspendLayout()
        Me.DetailsTab.SuspendLayout()
        Me.LegendCanvas.SuspendLayout()
        Me.ExcludeTab.SuspendLayout()
        Me.SummaryGroupBox.SuspendLayout()
        Me.PieChartPanel.SuspendLayout()
        CType(Me.DuplicatesChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HashEngine.SuspendLayout()
        Me.FileList.SuspendLayout()
        Me.ThumbCanvas.SuspendLayout()
        Me.HashList.SuspendLayout()
        Me.PreviewCanvas.SuspendLayout()
        Me.ProgressTracker.SuspendLayout()
        Me.LogTab.SuspendLayout()
        Me.ToolbarPanel.SuspendLayout()
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        Me.ResultTabControl.SuspendLayout()
        Me.HistoryTab.SuspendLayout()
        CType(Me.ExclusionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsGridTab.SuspendLayout()
        CType(Me.DuplicateGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreviewTab.SuspendLayout()
        CType(Me.FileGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BrowsePanel.SuspendLayout()
        Me.LayoutPanel.SuspendLayout()
        Me.StatusPanel.SuspendLayout()
        CType(Me.Thumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoPanel.SuspendLayout()
        Me.ActionPanel.SuspendLayout()
        Me.Scanner.SuspendLayout()
        Me.MouseCanvas.SuspendLayout()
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
        'ScanWorker
        '
        Me.ScanWorker.WorkerReportsProgress = True
        Me.ScanWorker.WorkerSupportsCancellation = True
        '
        'ResultsContextMenu2
        '
        Me.ResultsContextMenu2.Items.AddRange(New ToolStripItem() {Me.MenuItem18, Me.MenuItem19, Me.ToolbarSeparator12, Me.MenuItem1, Me.MenuItem6, Me.MenuItem11, Me.ToolbarSeparator11, Me.MenuItem20, Me.ToolbarSeparator13, Me.MenuItem15})
        Me.ResultsContextMenu2.LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ResultsContextMenu2.Name = ResourceStrings.DecodeString(-1519603696)
        Me.ResultsContextMenu2.Size = New Size(173, 132)
        '
        'MenuItem18
        '
        Me.MenuItem18.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603703)), Image)
        Me.MenuItem18.Name = ResourceStrings.DecodeString(-1519603669)
        Me.MenuItem18.Size = New Size(172, 22)
        Me.MenuItem18.Text = ResourceStrings.DecodeString(-1519603633)
        '
        'MenuItem19
        '
        Me.MenuItem19.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603600)), Image)
        Me.MenuItem19.Name = ResourceStrings.DecodeString(-1519603580)
        Me.MenuItem19.Size = New Size(172, 22)
        Me.MenuItem19.Text = ResourceStrings.DecodeString(-1519603550)
        '
        'ToolbarSeparator12
        '
        Me.ToolbarSeparator12.Name = ResourceStrings.DecodeString(-1519603493)
        Me.ToolbarSeparator12.Size = New Size(169, 6)
        '
        'MenuItem1
        '
        Me.MenuItem1.DropDownItems.AddRange(New ToolStripItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.ToolbarSeparator6, Me.MenuItem22})
        Me.MenuItem1.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603460)), Image)
        Me.MenuItem1.Name = ResourceStrings.DecodeString(-1519601890)
        Me.MenuItem1.Size = New Size(172, 22)
        Me.MenuItem1.Text = ResourceStrings.DecodeString(-1519609726)
        '
        'MenuItem2
        '
        Me.MenuItem2.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601870)), Image)
        Me.MenuItem2.Name = ResourceStrings.DecodeString(-1519601852)
        Me.MenuItem2.Size = New Size(146, 22)
        Me.MenuItem2.Text = ResourceStrings.DecodeString(-1519601824)
        '
        'ToolbarSeparator11
        '
        Me.ToolbarSeparator11.Name = ResourceStrings.DecodeString(-1519601767)
        Me.ToolbarSeparator11.Size = New Size(169, 6)
        '
        'MenuItem20
        '
        Me.MenuItem20.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601742)), Image)
        Me.MenuItem20.ImageAlign = ContentAlignment.MiddleRight
        Me.MenuItem20.Name = ResourceStrings.DecodeString(-1519601723)
        Me.MenuItem20.Size = New Size(172, 22)
        Me.MenuItem20.Text = ResourceStrings.DecodeString(-1519601690)
        '
        'ToolbarSeparator13
        '
        Me.ToolbarSeparator13.Name = ResourceStrings.DecodeString(-1519602151)
        Me.ToolbarSeparator13.Size = New Size(169, 6)
        '
        'MenuItem15
        '
        Me.MenuItem15.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602126)), Image)
        Me.MenuItem15.Name = ResourceStrings.DecodeString(-1519602112)
        Me.MenuItem15.Size = New Size(172, 22)
        Me.MenuItem15.Text = ResourceStrings.DecodeString(-1519602072)
        '
        'MenuItem6
        '
        Me.MenuItem6.DropDownItems.AddRange(New ToolStripItem() {Me.MenuItem7, Me.MenuItem8, Me.ToolbarSeparator7, Me.MenuItem9, Me.MenuItem10, Me.MenuItem23, Me.ToolbarSeparator16, Me.MenuItem21})
        Me.MenuItem6.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602047)), Image)
        Me.MenuItem6.Name = ResourceStrings.DecodeString(-1519602003)
        Me.MenuItem6.Size = New Size(213, 22)
        Me.MenuItem6.Text = ResourceStrings.DecodeString(-1519601981)
        '
        'MenuItem7
        '
        Me.MenuItem7.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601936)), Image)
        Me.MenuItem7.Name = ResourceStrings.DecodeString(-1519602428)
        Me.MenuItem7.Size = New Size(226, 22)
        Me.MenuItem7.Text = ResourceStrings.DecodeString(-1519602398)
        '
        'MenuItem8
        '
        Me.MenuItem8.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602363)), Image)
        Me.MenuItem8.Name = ResourceStrings.DecodeString(-1519602282)
        Me.MenuItem8.Size = New Size(226, 22)
        Me.MenuItem8.Text = ResourceStrings.DecodeString(-1519602267)
        '
        'ToolbarSeparator7
        '
        Me.ToolbarSeparator7.Name = ResourceStrings.DecodeString(-1519602233)
        Me.ToolbarSeparator7.Size = New Size(223, 6)
        '
        'MenuItem9
        '
        Me.MenuItem9.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602184)), Image)
        Me.MenuItem9.Name = ResourceStrings.DecodeString(-1519602635)
        Me.MenuItem9.Size = New Size(226, 22)
        Me.MenuItem9.Text = ResourceStrings.DecodeString(-1519602600)
        '
        'MenuItem10
        '
        Me.MenuItem10.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602566)), Image)
        Me.MenuItem10.Name = ResourceStrings.DecodeString(-1519602509)
        Me.MenuItem10.Size = New Size(226, 22)
        Me.MenuItem10.Text = ResourceStrings.DecodeString(-1519602494)
        '
        'MenuItem23
        '
        Me.MenuItem23.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519602453)), Image)
        Me.MenuItem23.Name = ResourceStrings.DecodeString(-1519600860)
        Me.MenuItem23.Size = New Size(226, 22)
        Me.MenuItem23.Text = ResourceStrings.DecodeString(-1519600821)
        '
        'ToolbarSeparator16
        '
        Me.ToolbarSeparator16.Name = ResourceStrings.DecodeString(-1519600790)
        Me.ToolbarSeparator16.Size = New Size(223, 6)
        '
        'MenuItem21
        '
        Me.MenuItem21.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519600753)), Image)
        Me.MenuItem21.Name = ResourceStrings.DecodeString(-1519600684)
        Me.MenuItem21.Size = New Size(226, 22)
        Me.MenuItem21.Text = ResourceStrings.DecodeString(-1519600649)
        '
        'MenuItem3
        '
        Me.MenuItem3.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519600672)), Image)
        Me.MenuItem3.Name = ResourceStrings.DecodeString(-1519601097)
        Me.MenuItem3.Size = New Size(213, 22)
        Me.MenuItem3.Text = ResourceStrings.DecodeString(-1519601060)
        '
        'ToolbarSeparator6
        '
        Me.ToolbarSeparator6.Name = ResourceStrings.DecodeString(-1519601028)
        Me.ToolbarSeparator6.Size = New Size(210, 6)
        '
        'MenuItem4
        '
        Me.MenuItem4.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601007)), Image)
        Me.MenuItem4.Name = ResourceStrings.DecodeString(-1519600992)
        Me.MenuItem4.Size = New Size(213, 22)
        Me.MenuItem4.Text = ResourceStrings.DecodeString(-1519600907)
        '
        'MenuItem5
        '
        Me.MenuItem5.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601387)), Image)
        Me.MenuItem5.Name = ResourceStrings.DecodeString(-1519601376)
        Me.MenuItem5.Size = New Size(213, 22)
        Me.MenuItem5.Text = ResourceStrings.DecodeString(-1519601295)
        '
        'ToolbarSeparator15
        '
        Me.ToolbarSeparator15.Name = ResourceStrings.DecodeString(-1519601252)
        Me.ToolbarSeparator15.Size = New Size(210, 6)
        '
        'MenuItem22
        '
        Me.MenuItem22.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601231)), Image)
        Me.MenuItem22.Name = ResourceStrings.DecodeString(-1519601216)
        Me.MenuItem22.Size = New Size(213, 22)
        Me.MenuItem22.Text = ResourceStrings.DecodeString(-1519601643)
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
        'MenuItem11
        '
        Me.MenuItem11.DropDownItems.AddRange(New ToolStripItem() {Me.MenuItem17, Me.ToolbarSeparator9, Me.MenuItem12, Me.MenuItem13, Me.ToolbarSeparator10, Me.MenuItem14, Me.MenuItem16})
        Me.MenuItem11.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601597)), Image)
        Me.MenuItem11.Name = ResourceStrings.DecodeString(-1519601553)
        Me.MenuItem11.Size = New Size(213, 22)
        Me.MenuItem11.Text = ResourceStrings.DecodeString(-1519601523)
        '
        'MenuItem17
        '
        Me.MenuItem17.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519601478)), Image)
        Me.MenuItem17.Name = ResourceStrings.DecodeString(-1519601461)
        Me.MenuItem17.Size = New Size(248, 22)
        Me.MenuItem17.Text = ResourceStrings.DecodeString(-1519599854)
        '
        'ToolbarSeparator9
        '
        Me.ToolbarSeparator9.Name = ResourceStrings.DecodeString(-1519599818)
        Me.ToolbarSeparator9.Size = New Size(245, 6)
        '
        'MenuItem12
        '
        Me.MenuItem12.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519599829)), Image)
        Me.MenuItem12.Name = ResourceStrings.DecodeString(-1519599769)
        Me.MenuItem12.Size = New Size(248, 22)
        Me.MenuItem12.Text = ResourceStrings.DecodeString(-1519599691)
        '
        'MenuItem13
        '
        Me.MenuItem13.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519599710)), Image)
        Me.MenuItem13.Name = ResourceStrings.DecodeString(-1519599622)
        Me.MenuItem13.Size = New Size(248, 22)
        Me.MenuItem13.Text = ResourceStrings.DecodeString(-1519600076)
        '
        'ToolbarSeparator10
        '
        Me.ToolbarSeparator10.Name = ResourceStrings.DecodeString(-1519600044)
        Me.ToolbarSeparator10.Size = New Size(245, 6)
        '
        'MenuItem14
        '
        Me.MenuItem14.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519600055)), Image)
        Me.MenuItem14.Name = ResourceStrings.DecodeString(-1519599999)
        Me.MenuItem14.Size = New Size(248, 22)
        Me.MenuItem14.Text = ResourceStrings.DecodeString(-1519599917)
        '
        'MenuItem16
        '
        Me.MenuItem16.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519599879)), Image)
        Me.MenuItem16.Name = ResourceStrings.DecodeString(-1519600323)
        Me.MenuItem16.Size = New Size(248, 22)
        Me.MenuItem16.Text = ResourceStrings.DecodeString(-1519600309)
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
        'HelpTooltip
        '
        Me.HelpTooltip.AutomaticDelay = 200
        Me.HelpTooltip.AutoPopDelay = 4000
        Me.HelpTooltip.BackColor = Color.Khaki
        Me.HelpTooltip.InitialDelay = 200
        Me.HelpTooltip.ReshowDelay = 40
        '
        'ContentPanel2
        '
        Me.ContentPanel2.BackColor = Color.FromArgb(5, 32, 75)
        Me.ContentPanel2.BackgroundImageLayout = ImageLayout.Stretch
        Me.ContentPanel2.Controls.Add(Me.StatusBar)
        Me.ContentPanel2.Dock = DockStyle.Bottom
        Me.ContentPanel2.Location = New Point(2, 625)
        Me.ContentPanel2.Name = ResourceStrings.DecodeString(-1519600190)
        Me.ContentPanel2.Size = New Size(896, 23)
        Me.ContentPanel2.TabIndex = 1
        '
        'StatusBar
        '
        Me.StatusBar.AutoSize = False
        Me.StatusBar.BackColor = Color.Transparent
        Me.StatusBar.Items.AddRange(New ToolStripItem() {Me.StatusLabel, Me.OptionsDropDown, Me.StatusLabel22, Me.StatusLabel3, Me.StatusDetailLabel, Me.VersionStatusLabel})
        Me.StatusBar.Location = New Point(0, 0)
        Me.StatusBar.Name = ResourceStrings.DecodeString(-1519600131)
        Me.StatusBar.Size = New Size(896, 23)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 0
        Me.StatusBar.Text = ResourceStrings.DecodeString(-1519600131)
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
        'StatusLabel22
        '
        Me.StatusLabel22.ForeColor = Color.White
        Me.StatusLabel22.Name = ResourceStrings.DecodeString(-1519600451)
        Me.StatusLabel22.Size = New Size(633, 18)
        Me.StatusLabel22.Spring = True
        Me.StatusLabel22.Text = ResourceStrings.DecodeString(-1519600426)
        '
        'StatusLabel3
        '
        Me.StatusLabel3.Font = New Font(ResourceStrings.DecodeString(-1519600424), 8.0!, FontStyle.Italic)
        Me.StatusLabel3.ForeColor = Color.WhiteSmoke
        Me.StatusLabel3.Name = ResourceStrings.DecodeString(-1519600439)
        Me.StatusLabel3.Size = New Size(0, 18)
        '
        'ListContextMenu
        '
        Me.ListContextMenu.Items.AddRange(New ToolStripItem() {Me.MenuItem26, Me.ToolbarSeparator17, Me.MenuItem27, Me.ToolbarSeparator18, Me.MenuItem28, Me.MenuItem29, Me.ToolbarSeparator19, Me.MenuItem30})
        Me.ListContextMenu.Name = ResourceStrings.DecodeString(-1519600403)
        Me.ListContextMenu.Size = New Size(174, 132)
        '
        'MenuItem26
        '
        Me.MenuItem26.Name = ResourceStrings.DecodeString(-1519607021)
        Me.MenuItem26.Size = New Size(173, 22)
        Me.MenuItem26.Text = ResourceStrings.DecodeString(-1519607039)
        '
        'ToolbarSeparator17
        '
        Me.ToolbarSeparator17.Name = ResourceStrings.DecodeString(-1519607030)
        Me.ToolbarSeparator17.Size = New Size(170, 6)
        '
        'MenuItem27
        '
        Me.MenuItem27.Name = ResourceStrings.DecodeString(-1519606996)
        Me.MenuItem27.Size = New Size(173, 22)
        Me.MenuItem27.Text = ResourceStrings.DecodeString(-1519606972)
        '
        'ToolbarSeparator18
        '
        Me.ToolbarSeparator18.Name = ResourceStrings.DecodeString(-1519606916)
        Me.ToolbarSeparator18.Size = New Size(170, 6)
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
        'ToolbarSeparator19
        '
        Me.ToolbarSeparator19.Name = ResourceStrings.DecodeString(-1519606851)
        Me.ToolbarSeparator19.Size = New Size(170, 6)
        '
        'MenuItem30
        '
        Me.MenuItem30.Name = ResourceStrings.DecodeString(-1519606825)
        Me.MenuItem30.Size = New Size(173, 22)
        Me.MenuItem30.Text = ResourceStrings.DecodeString(-1519606844)
        '
        'ContextMenu2
        '
        Me.ContextMenu2.Items.AddRange(New ToolStripItem() {Me.MenuItem31, Me.MenuItem34, Me.ToolbarSeparator20, Me.MenuItem37, Me.ScanMenuItem})
        Me.ContextMenu2.Name = ResourceStrings.DecodeString(-1519606840)
        Me.ContextMenu2.Size = New Size(214, 254)
        '
        'MenuItem31
        '
        Me.MenuItem31.DropDownItems.AddRange(New ToolStripItem() {Me.MenuItem32, Me.MenuItem33})
        Me.MenuItem31.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519606801)), Image)
        Me.MenuItem31.Name = ResourceStrings.DecodeString(-1519607236)
        Me.MenuItem31.Size = New Size(213, 22)
        Me.MenuItem31.Text = ResourceStrings.DecodeString(-1519607225)
        '
        'MenuItem32
        '
        Me.MenuItem32.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607194)), Image)
        Me.MenuItem32.Name = ResourceStrings.DecodeString(-1519607115)
        Me.MenuItem32.Size = New Size(168, 22)
        Me.MenuItem32.Text = ResourceStrings.DecodeString(-1519607086)
        '
        'MenuItem33
        '
        Me.MenuItem33.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607094)), Image)
        Me.MenuItem33.Name = ResourceStrings.DecodeString(-1519607527)
        Me.MenuItem33.Size = New Size(168, 22)
        Me.MenuItem33.Text = ResourceStrings.DecodeString(-1519607514)
        '
        'MenuItem34
        '
        Me.MenuItem34.DropDownItems.AddRange(New ToolStripItem() {Me.MenuItem35, Me.MenuItem36})
        Me.MenuItem34.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607458)), Image)
        Me.MenuItem34.Name = ResourceStrings.DecodeString(-1519607443)
        Me.MenuItem34.Size = New Size(213, 22)
        Me.MenuItem34.Text = ResourceStrings.DecodeString(-1519607414)
        '
        'MenuItem35
        '
        Me.MenuItem35.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607381)), Image)
        Me.MenuItem35.Name = ResourceStrings.DecodeString(-1519607303)
        Me.MenuItem35.Size = New Size(168, 22)
        Me.MenuItem35.Text = ResourceStrings.DecodeString(-1519607086)
        '
        'MenuItem36
        '
        Me.MenuItem36.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607807)), Image)
        Me.MenuItem36.Name = ResourceStrings.DecodeString(-1519607721)
        Me.MenuItem36.Size = New Size(168, 22)
        Me.MenuItem36.Text = ResourceStrings.DecodeString(-1519607514)
        '
        'ToolbarSeparator20
        '
        Me.ToolbarSeparator20.Name = ResourceStrings.DecodeString(-1519607681)
        Me.ToolbarSeparator20.Size = New Size(210, 6)
        '
        'MenuItem37
        '
        Me.MenuItem37.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607663)), Image)
        Me.MenuItem37.Name = ResourceStrings.DecodeString(-1519607641)
        Me.MenuItem37.Size = New Size(213, 22)
        Me.MenuItem37.Text = ResourceStrings.DecodeString(-1519607601)
        '
        'ScanMenuItem
        '
        Me.ScanMenuItem.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519607577)), Image)
        Me.ScanMenuItem.Name = ResourceStrings.DecodeString(-1519606002)
        Me.ScanMenuItem.Size = New Size(213, 22)
        Me.ScanMenuItem.Text = ResourceStrings.DecodeString(-1519605973)
        '
        'ResultsContextMenu
        '
        Me.ResultsContextMenu.Items.AddRange(New ToolStripItem() {Me.ClearMenuItem, Me.ExportMenuItem})
        Me.ResultsContextMenu.Name = ResourceStrings.DecodeString(-1519605948)
        Me.ResultsContextMenu.Size = New Size(174, 48)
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
        Me.OptionsHostPanel.Controls.Add(Me.ScanSettings)
        Me.OptionsHostPanel.Dock = DockStyle.Fill
        Me.OptionsHostPanel.Location = New Point(2, 86)
        Me.OptionsHostPanel.Name = ResourceStrings.DecodeString(-1519606181)
        Me.OptionsHostPanel.Size = New Size(896, 539)
        Me.OptionsHostPanel.TabIndex = 0
        '
        'StatusDetailLabel
        '
        Me.StatusDetailLabel.ForeColor = Color.White
        Me.StatusDetailLabel.Name = ResourceStrings.DecodeString(-1519606200)
        Me.StatusDetailLabel.Size = New Size(58, 18)
        Me.StatusDetailLabel.Text = ResourceStrings.DecodeString(-1519606164)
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
        'ScanSettings
        '
        Me.ScanSettings.Controls.Add(Me.ResultsTab)
        Me.ScanSettings.Controls.Add(Me.ExcludeTab)
        Me.ScanSettings.Controls.Add(Me.LogTab)
        Me.ScanSettings.Dock = DockStyle.Fill
        Me.ScanSettings.ItemSize = New Size(77, 1)
        Me.ScanSettings.Location = New Point(0, 0)
        Me.ScanSettings.Name = ResourceStrings.DecodeString(-1519606096)
        Me.ScanSettings.Padding = New Point(15, 5)
        Me.ScanSettings.SelectedIndex = 0
        Me.ScanSettings.Size = New Size(896, 539)
        Me.ScanSettings.TabIndex = 0
        '
        'ResultsTab
        '
        Me.ResultsTab.Controls.Add(Me.DetailPanel)
        Me.ResultsTab.Controls.Add(Me.FilterPanel)
        Me.ResultsTab.Controls.Add(Me.ResultsPanel)
        Me.ResultsTab.Controls.Add(Me.LegendCanvas)
        Me.ResultsTab.Location = New Point(4, 5)
        Me.ResultsTab.Name = ResourceStrings.DecodeString(-1519606098)
        Me.ResultsTab.Padding = New Padding(5, 0, 5, 0)
        Me.ResultsTab.Size = New Size(888, 530)
        Me.ResultsTab.TabIndex = 0
        Me.ResultsTab.Text = ResourceStrings.DecodeString(-1519615442)
        Me.ResultsTab.UseVisualStyleBackColor = True
        '
        'DetailPanel
        '
        Me.DetailPanel.Controls.Add(Me.OutputGroup)
        Me.DetailPanel.Dock = DockStyle.Fill
        Me.DetailPanel.Location = New Point(5, 323)
        Me.DetailPanel.Name = ResourceStrings.DecodeString(-1519606074)
        Me.DetailPanel.Padding = New Padding(5, 5, 3, 5)
        Me.DetailPanel.Size = New Size(878, 207)
        Me.DetailPanel.TabIndex = 3
        '
        'OutputGroup
        '
        Me.OutputGroup.Controls.Add(Me.HeaderPanel)
        Me.OutputGroup.Controls.Add(Me.OptionsPanel)
        Me.OutputGroup.Dock = DockStyle.Fill
        Me.OutputGroup.Location = New Point(5, 5)
        Me.OutputGroup.Name = ResourceStrings.DecodeString(-1519608988)
        Me.OutputGroup.Padding = New Padding(8, 3, 8, 3)
        Me.OutputGroup.Size = New Size(870, 197)
        Me.OutputGroup.TabIndex = 64
        Me.OutputGroup.TabStop = False
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.StatusLabel2)
        Me.HeaderPanel.Controls.Add(Me.LogoPictureBox)
        Me.HeaderPanel.Controls.Add(Me.BrowseButton)
        Me.HeaderPanel.Dock = DockStyle.Fill
        Me.HeaderPanel.Location = New Point(8, 16)
        Me.HeaderPanel.Name = ResourceStrings.DecodeString(-1519606017)
        Me.HeaderPanel.Size = New Size(854, 79)
        Me.HeaderPanel.TabIndex = 0
        '
        'StatusLabel2
        '
        Me.StatusLabel2.AutoSize = True
        Me.StatusLabel2.Font = New Font(ResourceStrings.DecodeString(-1519606046), 14.0!)
        Me.StatusLabel2.ForeColor = Color.DarkGray
        Me.StatusLabel2.Location = New Point(409, 17)
        Me.StatusLabel2.Name = ResourceStrings.DecodeString(-1519606497)
        Me.StatusLabel2.Size = New Size(112, 23)
        Me.StatusLabel2.TabIndex = 1
        Me.StatusLabel2.Text = ResourceStrings.DecodeString(-1519606476)
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519606483)), Image)
        Me.LogoPictureBox.BackgroundImageLayout = ImageLayout.Stretch
        Me.LogoPictureBox.Location = New Point(375, 19)
        Me.LogoPictureBox.Name = ResourceStrings.DecodeString(-1519606453)
        Me.LogoPictureBox.Size = New Size(26, 41)
        Me.LogoPictureBox.TabIndex = 63
        Me.LogoPictureBox.TabStop = False
        '
        'BrowseButton
        '
        Me.BrowseButton.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
        Me.BrowseButton.BackColor = Color.FromArgb(32, 65, 116)
        Me.BrowseButton.Cursor = Cursors.Hand
        Me.BrowseButton.FlatAppearance.BorderColor = Color.FromArgb(203, 198, 214)
        Me.BrowseButton.FlatAppearance.BorderSize = 0
        Me.BrowseButton.FlatAppearance.MouseDownBackColor = Color.FromArgb(203, 198, 214)
        Me.BrowseButton.FlatAppearance.MouseOverBackColor = Color.Blue
        Me.BrowseButton.Font = New Font(ResourceStrings.DecodeString(-1519606431), 20.25!, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.ForeColor = Color.White
        Me.BrowseButton.Location = New Point(3, 2)
        Me.BrowseButton.Name = ResourceStrings.DecodeString(-1519606369)
        Me.BrowseButton.Size = New Size(312, 74)
        Me.BrowseButton.TabIndex = 0
        Me.BrowseButton.Text = ResourceStrings.DecodeString(-1519606389)
        Me.BrowseButton.UseVisualStyleBackColor = False
        '
        'OptionsPanel
        '
        Me.OptionsPanel.Controls.Add(Me.SortGroup)
        Me.OptionsPanel.Dock = DockStyle.Bottom
        Me.OptionsPanel.Location = New Point(8, 95)
        Me.OptionsPanel.Margin = New Padding(1)
        Me.OptionsPanel.Name = ResourceStrings.DecodeString(-1519606342)
        Me.OptionsPanel.Padding = New Padding(3)
        Me.OptionsPanel.Size = New Size(854, 99)
        Me.OptionsPanel.TabIndex = 1
        '
        'SortGroup
        '
        Me.SortGroup.BackColor = Color.Transparent
        Me.SortGroup.Controls.Add(Me.SizeLabel)
        Me.SortGroup.Controls.Add(Me.FolderLabel)
        Me.SortGroup.Controls.Add(Me.StopButton)
        Me.SortGroup.Controls.Add(Me.StartButton)
        Me.SortGroup.Controls.Add(Me.ExcludeTextBox)
        Me.SortGroup.Controls.Add(Me.SearchTextBox)
        Me.SortGroup.Controls.Add(Me.ScanProgress)
        Me.SortGroup.Controls.Add(Me.HashProgress)
        Me.SortGroup.Dock = DockStyle.Fill
        Me.SortGroup.Font = New Font(ResourceStrings.DecodeString(-1519606359), 12.0!)
        Me.SortGroup.ForeColor = Color.Black
        Me.SortGroup.Location = New Point(3, 3)
        Me.SortGroup.Name = ResourceStrings.DecodeString(-1519609268)
        Me.SortGroup.Size = New Size(848, 93)
        Me.SortGroup.TabIndex = 6
        Me.SortGroup.TabStop = False
        '
        'SizeLabel
        '
        Me.SizeLabel.AutoSize = True
        Me.SizeLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.SizeLabel.ImeMode = ImeMode.NoControl
        Me.SizeLabel.Location = New Point(4, 62)
        Me.SizeLabel.Name = ResourceStrings.DecodeString(-1519614188)
        Me.SizeLabel.Size = New Size(98, 14)
        Me.SizeLabel.TabIndex = 3
        Me.SizeLabel.Text = ResourceStrings.DecodeString(-1519606308)
        '
        'FolderLabel
        '
        Me.FolderLabel.AutoSize = True
        Me.FolderLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.FolderLabel.ImeMode = ImeMode.NoControl
        Me.FolderLabel.Location = New Point(7, 33)
        Me.FolderLabel.Name = ResourceStrings.DecodeString(-1519613913)
        Me.FolderLabel.Size = New Size(94, 14)
        Me.FolderLabel.TabIndex = 0
        Me.FolderLabel.Text = ResourceStrings.DecodeString(-1519606282)
        '
        'StopButton
        '
        Me.StopButton.Cursor = Cursors.Hand
        Me.StopButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!, FontStyle.Bold)
        Me.StopButton.ImeMode = ImeMode.NoControl
        Me.StopButton.Location = New Point(109, 62)
        Me.StopButton.Name = ResourceStrings.DecodeString(-1519606296)
        Me.StopButton.Size = New Size(20, 20)
        Me.StopButton.TabIndex = 4
        Me.StopButton.Text = ResourceStrings.DecodeString(-1519608748)
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'StartButton
        '
        Me.StartButton.Cursor = Cursors.Hand
        Me.StartButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!, FontStyle.Bold)
        Me.StartButton.ImeMode = ImeMode.NoControl
        Me.StartButton.Location = New Point(109, 30)
        Me.StartButton.Name = ResourceStrings.DecodeString(-1519606776)
        Me.StartButton.Size = New Size(20, 20)
        Me.StartButton.TabIndex = 1
        Me.StartButton.Text = ResourceStrings.DecodeString(-1519608748)
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'ExcludeTextBox
        '
        Me.ExcludeTextBox.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.ExcludeTextBox.Location = New Point(131, 30)
        Me.ExcludeTextBox.Name = ResourceStrings.DecodeString(-1519606744)
        Me.ExcludeTextBox.Size = New Size(284, 20)
        Me.ExcludeTextBox.TabIndex = 2
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.SearchTextBox.Location = New Point(131, 62)
        Me.SearchTextBox.Name = ResourceStrings.DecodeString(-1519606708)
        Me.SearchTextBox.Size = New Size(284, 20)
        Me.SearchTextBox.TabIndex = 5
        '
        'ScanProgress
        '
        Me.ScanProgress.SetDrawBorder(False)
        Me.ScanProgress.Controls.Add(Me.MinSizeUpDown)
        Me.ScanProgress.Controls.Add(Me.HashAlgorithmComboBox)
        Me.ScanProgress.Controls.Add(Me.FolderComboBox)
        Me.ScanProgress.Controls.Add(Me.ThresholdUpDown)
        Me.ScanProgress.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.ScanProgress.Location = New Point(421, 16)
        Me.ScanProgress.Margin = New Padding(5)
        Me.ScanProgress.Name = ResourceStrings.DecodeString(-1519606688)
        Me.ScanProgress.Padding = New Padding(5)
        Me.ScanProgress.Size = New Size(159, 69)
        Me.ScanProgress.TabIndex = 0
        Me.ScanProgress.TabStop = False
        Me.ScanProgress.Text = ResourceStrings.DecodeString(-1519606632)
        '
        'MinSizeUpDown
        '
        Me.MinSizeUpDown.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.MinSizeUpDown.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.MinSizeUpDown.Location = New Point(23, 44)
        Me.MinSizeUpDown.Maximum = New Decimal(New Integer() {-1981284352, -1966660860, 0, 0})
        Me.MinSizeUpDown.Name = ResourceStrings.DecodeString(-1519606602)
        Me.MinSizeUpDown.Size = New Size(66, 20)
        Me.MinSizeUpDown.TabIndex = 2
        Me.MinSizeUpDown.TextAlign = HorizontalAlignment.Center
        '
        'HashAlgorithmComboBox
        '
        Me.HashAlgorithmComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.HashAlgorithmComboBox.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.HashAlgorithmComboBox.FormattingEnabled = True
        Me.HashAlgorithmComboBox.Location = New Point(112, 17)
        Me.HashAlgorithmComboBox.Name = ResourceStrings.DecodeString(-1519606611)
        Me.HashAlgorithmComboBox.Size = New Size(44, 22)
        Me.HashAlgorithmComboBox.TabIndex = 1
        '
        'FolderComboBox
        '
        Me.FolderComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.FolderComboBox.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.FolderComboBox.FormattingEnabled = True
        Me.FolderComboBox.Location = New Point(112, 42)
        Me.FolderComboBox.Name = ResourceStrings.DecodeString(-1519606566)
        Me.FolderComboBox.Size = New Size(44, 22)
        Me.FolderComboBox.TabIndex = 3
        '
        'ThresholdUpDown
        '
        Me.ThresholdUpDown.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.ThresholdUpDown.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.ThresholdUpDown.Location = New Point(23, 18)
        Me.ThresholdUpDown.Name = ResourceStrings.DecodeString(-1519606543)
        Me.ThresholdUpDown.Size = New Size(66, 20)
        Me.ThresholdUpDown.TabIndex = 0
        Me.ThresholdUpDown.TextAlign = HorizontalAlignment.Center
        '
        'HashProgress
        '
        Me.HashProgress.SetDrawBorder(False)
        Me.HashProgress.Controls.Add(Me.ExactMatchRadio)
        Me.HashProgress.Controls.Add(Me.FromDatePicker)
        Me.HashProgress.Controls.Add(Me.FromLabel)
        Me.HashProgress.Controls.Add(Me.ToDatePicker)
        Me.HashProgress.Controls.Add(Me.AllFilesRadio)
        Me.HashProgress.Controls.Add(Me.SizeHeaderLabel)
        Me.HashProgress.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.HashProgress.Location = New Point(588, 16)
        Me.HashProgress.Name = ResourceStrings.DecodeString(-1519606546)
        Me.HashProgress.Padding = New Padding(5)
        Me.HashProgress.Size = New Size(257, 69)
        Me.HashProgress.TabIndex = 0
        Me.HashProgress.TabStop = False
        Me.HashProgress.Text = ResourceStrings.DecodeString(-1519604991)
        '
        'ExactMatchRadio
        '
        Me.ExactMatchRadio.AutoSize = True
        Me.ExactMatchRadio.Checked = True
        Me.ExactMatchRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.ExactMatchRadio.ImeMode = ImeMode.NoControl
        Me.ExactMatchRadio.Location = New Point(8, 23)
        Me.ExactMatchRadio.Name = ResourceStrings.DecodeString(-1519604929)
        Me.ExactMatchRadio.Size = New Size(88, 18)
        Me.ExactMatchRadio.TabIndex = 1
        Me.ExactMatchRadio.TabStop = True
        Me.ExactMatchRadio.Text = ResourceStrings.DecodeString(-1519604907)
        Me.ExactMatchRadio.UseVisualStyleBackColor = True
        '
        'FromDatePicker
        '
        Me.FromDatePicker.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.FromDatePicker.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.FromDatePicker.Format = DateTimePickerFormat.[Short]
        Me.FromDatePicker.Location = New Point(156, 46)
        Me.FromDatePicker.Name = ResourceStrings.DecodeString(-1519604922)
        Me.FromDatePicker.Size = New Size(93, 20)
        Me.FromDatePicker.TabIndex = 5
        '
        'FromLabel
        '
        Me.FromLabel.AutoSize = True
        Me.FromLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.FromLabel.ImeMode = ImeMode.NoControl
        Me.FromLabel.Location = New Point(128, 48)
        Me.FromLabel.Name = ResourceStrings.DecodeString(-1519609164)
        Me.FromLabel.Size = New Size(18, 14)
        Me.FromLabel.TabIndex = 3
        Me.FromLabel.Text = ResourceStrings.DecodeString(-1519604878)
        '
        'ToDatePicker
        '
        Me.ToDatePicker.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.ToDatePicker.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.ToDatePicker.Format = DateTimePickerFormat.[Short]
        Me.ToDatePicker.Location = New Point(156, 20)
        Me.ToDatePicker.Name = ResourceStrings.DecodeString(-1519604891)
        Me.ToDatePicker.Size = New Size(93, 20)
        Me.ToDatePicker.TabIndex = 2
        '
        'AllFilesRadio
        '
        Me.AllFilesRadio.AutoSize = True
        Me.AllFilesRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.0!)
        Me.AllFilesRadio.ImeMode = ImeMode.NoControl
        Me.AllFilesRadio.Location = New Point(8, 46)
        Me.AllFilesRadio.Name = ResourceStrings.DecodeString(-1519604845)
        Me.AllFilesRadio.Size = New Size(90, 18)
        Me.AllFilesRadio.TabIndex = 4
        Me.AllFilesRadio.Text = ResourceStrings.DecodeString(-1519604855)
        Me.AllFilesRadio.UseVisualStyleBackColor = True
        '
        'SizeHeaderLabel
        '
        Me.SizeHeaderLabel.AutoSize = True
        Me.SizeHeaderLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.SizeHeaderLabel.ImeMode = ImeMode.NoControl
        Me.SizeHeaderLabel.Location = New Point(119, 21)
        Me.SizeHeaderLabel.Name = ResourceStrings.DecodeString(-1519613811)
        Me.SizeHeaderLabel.Size = New Size(31, 14)
        Me.SizeHeaderLabel.TabIndex = 0
        Me.SizeHeaderLabel.Text = ResourceStrings.DecodeString(-1519604827)
        '
        'FilterPanel
        '
        Me.FilterPanel.Controls.Add(Me.Comparer)
        Me.FilterPanel.Dock = DockStyle.Top
        Me.FilterPanel.Location = New Point(5, 258)
        Me.FilterPanel.Name = ResourceStrings.DecodeString(-1519604818)
        Me.FilterPanel.Padding = New Padding(5, 2, 3, 2)
        Me.FilterPanel.Size = New Size(878, 65)
        Me.FilterPanel.TabIndex = 2
        '
        'Comparer
        '
        Me.Comparer.SetBorderColor(Color.Gray)
        Me.Comparer.Controls.Add(Me.TypeLabel)
        Me.Comparer.Controls.Add(Me.ByNameRadio)
        Me.Comparer.Controls.Add(Me.ByContentRadio)
        Me.Comparer.Controls.Add(Me.ByDateRadio)
        Me.Comparer.Controls.Add(Me.HelpLinkLabel)
        Me.Comparer.Dock = DockStyle.Fill
        Me.Comparer.SetGradientMode(System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
        Me.Comparer.SetGradientEndColor(Color.FromArgb(192, 192, 255))
        Me.Comparer.SetGradientStartColor(Color.WhiteSmoke)
        Me.Comparer.SetImage(Nothing)
        Me.Comparer.SetImageLocation(New Point(4, 4))
        Me.Comparer.Location = New Point(5, 2)
        Me.Comparer.Name = ResourceStrings.DecodeString(-1519604773)
        Me.Comparer.SetShadowOffset(6)
        Me.Comparer.Size = New Size(870, 61)
        Me.Comparer.TabIndex = 0
        '
        'TypeLabel
        '
        Me.TypeLabel.BackColor = Color.Transparent
        Me.TypeLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 12.0!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel.ForeColor = Color.Firebrick
        Me.TypeLabel.Location = New Point(3, 2)
        Me.TypeLabel.Name = ResourceStrings.DecodeString(-1519604748)
        Me.TypeLabel.Size = New Size(98, 30)
        Me.TypeLabel.TabIndex = 0
        Me.TypeLabel.Text = ResourceStrings.DecodeString(-1519615557)
        Me.TypeLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'ByNameRadio
        '
        Me.ByNameRadio.BackColor = Color.Transparent
        Me.ByNameRadio.Checked = True
        Me.ByNameRadio.FlatAppearance.BorderColor = Color.SteelBlue
        Me.ByNameRadio.FlatAppearance.CheckedBackColor = SystemColors.ActiveCaption
        Me.ByNameRadio.FlatAppearance.MouseOverBackColor = Color.LightSteelBlue
        Me.ByNameRadio.FlatStyle = FlatStyle.Flat
        Me.ByNameRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.75!)
        Me.ByNameRadio.ForeColor = Color.MidnightBlue
        Me.ByNameRadio.ImageAlign = ContentAlignment.MiddleLeft
        Me.ByNameRadio.Location = New Point(187, 13)
        Me.ByNameRadio.Name = ResourceStrings.DecodeString(-1519604742)
        Me.ByNameRadio.Padding = New Padding(5)
        Me.ByNameRadio.Size = New Size(180, 34)
        Me.ByNameRadio.TabIndex = 1
        Me.ByNameRadio.TabStop = True
        Me.ByNameRadio.Text = ResourceStrings.DecodeString(-1519605232)
        Me.HelpTooltip.SetToolTip(Me.ByNameRadio, ResourceStrings.DecodeString(-1519605195))
        Me.ByNameRadio.UseCompatibleTextRendering = True
        Me.ByNameRadio.UseVisualStyleBackColor = True
        '
        'ByContentRadio
        '
        Me.ByContentRadio.BackColor = Color.Transparent
        Me.ByContentRadio.FlatAppearance.BorderColor = Color.SteelBlue
        Me.ByContentRadio.FlatAppearance.CheckedBackColor = SystemColors.ActiveCaption
        Me.ByContentRadio.FlatAppearance.MouseOverBackColor = Color.LightSteelBlue
        Me.ByContentRadio.FlatStyle = FlatStyle.Flat
        Me.ByContentRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.75!)
        Me.ByContentRadio.ForeColor = Color.MidnightBlue
        Me.ByContentRadio.ImageAlign = ContentAlignment.MiddleLeft
        Me.ByContentRadio.Location = New Point(376, 13)
        Me.ByContentRadio.Name = ResourceStrings.DecodeString(-1519615942)
        Me.ByContentRadio.Padding = New Padding(5)
        Me.ByContentRadio.Size = New Size(180, 34)
        Me.ByContentRadio.TabIndex = 2
        Me.ByContentRadio.Text = ResourceStrings.DecodeString(-1519605130)
        Me.HelpTooltip.SetToolTip(Me.ByContentRadio, ResourceStrings.DecodeString(-1519605138))
        Me.ByContentRadio.UseCompatibleTextRendering = True
        Me.ByContentRadio.UseVisualStyleBackColor = True
        '
        'ByDateRadio
        '
        Me.ByDateRadio.BackColor = Color.Transparent
        Me.ByDateRadio.FlatAppearance.BorderColor = Color.SteelBlue
        Me.ByDateRadio.FlatAppearance.CheckedBackColor = SystemColors.ActiveCaption
        Me.ByDateRadio.FlatAppearance.MouseOverBackColor = Color.LightSteelBlue
        Me.ByDateRadio.FlatStyle = FlatStyle.Flat
        Me.ByDateRadio.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.75!)
        Me.ByDateRadio.ForeColor = Color.MidnightBlue
        Me.ByDateRadio.ImageAlign = ContentAlignment.MiddleLeft
        Me.ByDateRadio.Location = New Point(556, 13)
        Me.ByDateRadio.Name = ResourceStrings.DecodeString(-1519615921)
        Me.ByDateRadio.Padding = New Padding(5)
        Me.ByDateRadio.Size = New Size(180, 34)
        Me.ByDateRadio.TabIndex = 3
        Me.ByDateRadio.Text = ResourceStrings.DecodeString(-1519605060)
        Me.HelpTooltip.SetToolTip(Me.ByDateRadio, ResourceStrings.DecodeString(-1519605036))
        Me.ByDateRadio.UseCompatibleTextRendering = True
        Me.ByDateRadio.UseVisualStyleBackColor = True
        '
        'HelpLinkLabel
        '
        Me.HelpLinkLabel.AutoSize = True
        Me.HelpLinkLabel.Cursor = Cursors.Hand
        Me.HelpLinkLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.HelpLinkLabel.Location = New Point(757, 34)
        Me.HelpLinkLabel.Name = ResourceStrings.DecodeString(-1519605018)
        Me.HelpLinkLabel.Size = New Size(101, 14)
        Me.HelpLinkLabel.TabIndex = 4
        Me.HelpLinkLabel.TabStop = True
        Me.HelpLinkLabel.Text = ResourceStrings.DecodeString(-1519605485)
        '
        'ResultsPanel
        '
        Me.ResultsPanel.Controls.Add(Me.FiltersGroup)
        Me.ResultsPanel.Dock = DockStyle.Top
        Me.ResultsPanel.Location = New Point(5, 33)
        Me.ResultsPanel.Name = ResourceStrings.DecodeString(-1519605494)
        Me.ResultsPanel.Padding = New Padding(5, 5, 0, 5)
        Me.ResultsPanel.Size = New Size(878, 225)
        Me.ResultsPanel.TabIndex = 1
        '
        'FiltersGroup
        '
        Me.FiltersGroup.Controls.Add(Me.PreviewPanel)
        Me.FiltersGroup.Controls.Add(Me.ProgressPanel)
        Me.FiltersGroup.Controls.Add(Me.MainTabControl)
        Me.FiltersGroup.Dock = DockStyle.Fill
        Me.FiltersGroup.Location = New Point(5, 5)
        Me.FiltersGroup.Name = ResourceStrings.DecodeString(-1519608862)
        Me.FiltersGroup.Padding = New Padding(8, 3, 8, 5)
        Me.FiltersGroup.Size = New Size(873, 215)
        Me.FiltersGroup.TabIndex = 3
        Me.FiltersGroup.TabStop = False
        '
        'PreviewPanel
        '
        Me.PreviewPanel.BackColor = Color.White
        Me.PreviewPanel.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605468)), Image)
        Me.PreviewPanel.BackgroundImageLayout = ImageLayout.Center
        Me.PreviewPanel.Cursor = Cursors.Hand
        Me.PreviewPanel.Location = New Point(254, 52)
        Me.PreviewPanel.Name = ResourceStrings.DecodeString(-1519605426)
        Me.PreviewPanel.Size = New Size(438, 39)
        Me.PreviewPanel.TabIndex = 1
        '
        'ProgressPanel
        '
        Me.ProgressPanel.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
        Me.ProgressPanel.BackColor = Color.White
        Me.ProgressPanel.Controls.Add(Me.DeleteButton)
        Me.ProgressPanel.Controls.Add(Me.MoveButton)
        Me.ProgressPanel.Controls.Add(Me.SelectAllButton)
        Me.ProgressPanel.Location = New Point(15, 68)
        Me.ProgressPanel.Name = ResourceStrings.DecodeString(-1519605408)
        Me.ProgressPanel.Size = New Size(148, 137)
        Me.ProgressPanel.TabIndex = 2
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.DeleteButton.BackColor = Color.Transparent
        Me.DeleteButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605352)), Image)
        Me.DeleteButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.DeleteButton.Cursor = Cursors.Hand
        Me.DeleteButton.FlatAppearance.BorderColor = Color.White
        Me.DeleteButton.FlatAppearance.BorderSize = 0
        Me.DeleteButton.FlatAppearance.MouseDownBackColor = Color.White
        Me.DeleteButton.FlatAppearance.MouseOverBackColor = Color.White
        Me.DeleteButton.FlatStyle = FlatStyle.Flat
        Me.DeleteButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Bold)
        Me.DeleteButton.ForeColor = Color.Maroon
        Me.DeleteButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.DeleteButton.Location = New Point(12, 82)
        Me.DeleteButton.Name = ResourceStrings.DecodeString(-1519605341)
        Me.DeleteButton.Size = New Size(16, 12)
        Me.DeleteButton.TabIndex = 1
        Me.DeleteButton.TextAlign = ContentAlignment.MiddleRight
        Me.HelpTooltip.SetToolTip(Me.DeleteButton, ResourceStrings.DecodeString(-1519605286))
        Me.DeleteButton.UseCompatibleTextRendering = True
        Me.DeleteButton.UseVisualStyleBackColor = False
        '
        'MoveButton
        '
        Me.MoveButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.MoveButton.BackColor = Color.Transparent
        Me.MoveButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605254)), Image)
        Me.MoveButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.MoveButton.Cursor = Cursors.Hand
        Me.MoveButton.FlatAppearance.BorderColor = Color.White
        Me.MoveButton.FlatAppearance.BorderSize = 0
        Me.MoveButton.FlatAppearance.MouseDownBackColor = Color.White
        Me.MoveButton.FlatAppearance.MouseOverBackColor = Color.White
        Me.MoveButton.FlatStyle = FlatStyle.Flat
        Me.MoveButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Bold)
        Me.MoveButton.ForeColor = Color.DarkRed
        Me.MoveButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.MoveButton.Location = New Point(8, 103)
        Me.MoveButton.Name = ResourceStrings.DecodeString(-1519605753)
        Me.MoveButton.Size = New Size(22, 15)
        Me.MoveButton.TabIndex = 2
        Me.HelpTooltip.SetToolTip(Me.MoveButton, ResourceStrings.DecodeString(-1519605712))
        Me.MoveButton.UseVisualStyleBackColor = False
        '
        'SelectAllButton
        '
        Me.SelectAllButton.BackColor = Color.Transparent
        Me.SelectAllButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.SelectAllButton.Cursor = Cursors.Hand
        Me.SelectAllButton.FlatAppearance.BorderColor = Color.White
        Me.SelectAllButton.FlatAppearance.BorderSize = 0
        Me.SelectAllButton.FlatAppearance.MouseDownBackColor = Color.White
        Me.SelectAllButton.FlatAppearance.MouseOverBackColor = Color.White
        Me.SelectAllButton.FlatStyle = FlatStyle.Flat
        Me.SelectAllButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Bold)
        Me.SelectAllButton.ForeColor = Color.Green
        Me.SelectAllButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519605725)), Image)
        Me.SelectAllButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.SelectAllButton.Location = New Point(6, 11)
        Me.SelectAllButton.Name = ResourceStrings.DecodeString(-1519605692)
        Me.SelectAllButton.Size = New Size(105, 26)
        Me.SelectAllButton.TabIndex = 0
        Me.SelectAllButton.Text = ResourceStrings.DecodeString(-1519605645)
        Me.SelectAllButton.TextAlign = ContentAlignment.MiddleRight
        Me.SelectAllButton.TextImageRelation = TextImageRelation.ImageAboveText
        Me.HelpTooltip.SetToolTip(Me.SelectAllButton, ResourceStrings.DecodeString(-1519605645))
        Me.SelectAllButton.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.SettingsTab)
        Me.MainTabControl.Controls.Add(Me.DetailsTab)
        Me.MainTabControl.Dock = DockStyle.Fill
        Me.MainTabControl.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.MainTabControl.ImageList = Me.ToolbarImages
        Me.MainTabControl.ItemSize = New Size(200, 28)
        Me.MainTabControl.Location = New Point(8, 16)
        Me.MainTabControl.Margin = New Padding(3, 3, 3, 0)
        Me.MainTabControl.Name = ResourceStrings.DecodeString(-1519605651)
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New Size(857, 194)
        Me.MainTabControl.TabIndex = 0
        '
        'SettingsTab
        '
        Me.SettingsTab.BackColor = Color.White
        Me.SettingsTab.Controls.Add(Me.DropZone)
        Me.SettingsTab.ImageIndex = 3
        Me.SettingsTab.Location = New Point(4, 32)
        Me.SettingsTab.Name = ResourceStrings.DecodeString(-1519605601)
        Me.SettingsTab.Padding = New Padding(150, 20, 2, 0)
        Me.SettingsTab.Size = New Size(849, 158)
        Me.SettingsTab.TabIndex = 0
        Me.SettingsTab.Text = ResourceStrings.DecodeString(-1519605621)
        '
        'DropZone
        '
        Me.DropZone.AllowDrop = True
        Me.DropZone.BackColor = Color.White
        Me.DropZone.BackgroundImageTiled = True
        Me.DropZone.BorderStyle = BorderStyle.None
        Me.DropZone.CheckBoxes = True
        Me.DropZone.Columns.AddRange(New ColumnHeader() {Me.NameColumn})
        Me.DropZone.Dock = DockStyle.Fill
        Me.DropZone.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!)
        Me.DropZone.ForeColor = Color.DarkSlateGray
        Me.DropZone.FullRowSelect = True
        Me.DropZone.HeaderStyle = ColumnHeaderStyle.None
        Me.DropZone.Location = New Point(150, 20)
        Me.DropZone.Margin = New Padding(3, 20, 3, 3)
        Me.DropZone.Name = ResourceStrings.DecodeString(-1519605586)
        Me.DropZone.Size = New Size(697, 138)
        Me.DropZone.TabIndex = 0
        Me.DropZone.UseCompatibleStateImageBehavior = False
        Me.DropZone.View = View.Details
        '
        'NameColumn
        '
        Me.NameColumn.Width = 680
        '
        'DetailsTab
        '
        Me.DetailsTab.Controls.Add(Me.DropTarget)
        Me.DetailsTab.ImageIndex = 4
        Me.DetailsTab.Location = New Point(4, 32)
        Me.DetailsTab.Name = ResourceStrings.DecodeString(-1519605568)
        Me.DetailsTab.Padding = New Padding(150, 20, 2, 0)
        Me.DetailsTab.Size = New Size(849, 158)
        Me.DetailsTab.TabIndex = 1
        Me.DetailsTab.Text = ResourceStrings.DecodeString(-1519605508)
        Me.DetailsTab.UseVisualStyleBackColor = True
        '
        'DropTarget
        '
        Me.DropTarget.AllowDrop = True
        Me.DropTarget.BackgroundImageTiled = True
        Me.DropTarget.BorderStyle = BorderStyle.None
        Me.DropTarget.CheckBoxes = True
        Me.DropTarget.Columns.AddRange(New ColumnHeader() {Me.PathColumn})
        Me.DropTarget.Dock = DockStyle.Fill
        Me.DropTarget.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!)
        Me.DropTarget.ForeColor = Color.Maroon
        Me.DropTarget.FullRowSelect = True
        Me.DropTarget.HeaderStyle = ColumnHeaderStyle.None
        Me.DropTarget.Location = New Point(150, 20)
        Me.DropTarget.Name = ResourceStrings.DecodeString(-1519603949)
        Me.DropTarget.Size = New Size(1, 138)
        Me.DropTarget.TabIndex = 0
        Me.DropTarget.UseCompatibleStateImageBehavior = False
        Me.DropTarget.View = View.Details
        '
        'PathColumn
        '
        Me.PathColumn.Width = 680
        '
        'LegendCanvas
        '
        Me.LegendCanvas.BackColor = Color.Transparent
        Me.LegendCanvas.Controls.Add(Me.RescanButton)
        Me.LegendCanvas.Controls.Add(Me.CloseButton2)
        Me.LegendCanvas.Controls.Add(Me.HelpButton)
        Me.LegendCanvas.Dock = DockStyle.Top
        Me.LegendCanvas.Location = New Point(5, 0)
        Me.LegendCanvas.Name = ResourceStrings.DecodeString(-1519603915)
        Me.LegendCanvas.Size = New Size(878, 33)
        Me.LegendCanvas.TabIndex = 0
        '
        'RescanButton
        '
        Me.RescanButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.RescanButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603931)), Image)
        Me.RescanButton.BackgroundImageLayout = ImageLayout.Stretch
        Me.RescanButton.Cursor = Cursors.Hand
        Me.RescanButton.FlatAppearance.BorderSize = 0
        Me.RescanButton.FlatStyle = FlatStyle.Flat
        Me.RescanButton.Location = New Point(837, 4)
        Me.RescanButton.Name = ResourceStrings.DecodeString(-1519603901)
        Me.RescanButton.Size = New Size(24, 28)
        Me.RescanButton.TabIndex = 2
        Me.HelpTooltip.SetToolTip(Me.RescanButton, ResourceStrings.DecodeString(-1519603847))
        Me.RescanButton.UseVisualStyleBackColor = True
        '
        'CloseButton2
        '
        Me.CloseButton2.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.CloseButton2.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603821)), Image)
        Me.CloseButton2.BackgroundImageLayout = ImageLayout.Stretch
        Me.CloseButton2.Cursor = Cursors.Hand
        Me.CloseButton2.FlatAppearance.BorderSize = 0
        Me.CloseButton2.FlatStyle = FlatStyle.Flat
        Me.CloseButton2.Location = New Point(771, 9)
        Me.CloseButton2.Name = ResourceStrings.DecodeString(-1519603778)
        Me.CloseButton2.Size = New Size(24, 23)
        Me.CloseButton2.TabIndex = 0
        Me.HelpTooltip.SetToolTip(Me.CloseButton2, ResourceStrings.DecodeString(-1519603755))
        Me.CloseButton2.UseVisualStyleBackColor = True
        '
        'HelpButton
        '
        Me.HelpButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.HelpButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519603770)), Image)
        Me.HelpButton.BackgroundImageLayout = ImageLayout.Stretch
        Me.HelpButton.Cursor = Cursors.Hand
        Me.HelpButton.FlatAppearance.BorderSize = 0
        Me.HelpButton.FlatStyle = FlatStyle.Flat
        Me.HelpButton.Location = New Point(804, 9)
        Me.HelpButton.Name = ResourceStrings.DecodeString(-1519603732)
        Me.HelpButton.Size = New Size(24, 23)
        Me.HelpButton.TabIndex = 1
        Me.HelpTooltip.SetToolTip(Me.HelpButton, ResourceStrings.DecodeString(-1519604198))
        Me.HelpButton.UseVisualStyleBackColor = True
        '
        'ExcludeTab
        '
        Me.ExcludeTab.Controls.Add(Me.SummaryGroupBox)
        Me.ExcludeTab.Location = New Point(4, 5)
        Me.ExcludeTab.Name = ResourceStrings.DecodeString(-1519604161)
        Me.ExcludeTab.Padding = New Padding(10)
        Me.ExcludeTab.Size = New Size(888, 530)
        Me.ExcludeTab.TabIndex = 1
        Me.ExcludeTab.Text = ResourceStrings.DecodeString(-1519604137)
        Me.ExcludeTab.UseVisualStyleBackColor = True
        '
        'SummaryGroupBox
        '
        Me.SummaryGroupBox.Controls.Add(Me.FilterLabel)
        Me.SummaryGroupBox.Controls.Add(Me.ProgressLabel)
        Me.SummaryGroupBox.Controls.Add(Me.SaveButton)
        Me.SummaryGroupBox.Controls.Add(Me.PieChartPanel)
        Me.SummaryGroupBox.Controls.Add(Me.HashEngine)
        Me.SummaryGroupBox.Controls.Add(Me.ThumbCanvas)
        Me.SummaryGroupBox.Controls.Add(Me.PreviewCanvas)
        Me.SummaryGroupBox.Dock = DockStyle.Fill
        Me.SummaryGroupBox.Location = New Point(10, 10)
        Me.SummaryGroupBox.Name = ResourceStrings.DecodeString(-1519609121)
        Me.SummaryGroupBox.Size = New Size(172, 71)
        Me.SummaryGroupBox.TabIndex = 29
        Me.SummaryGroupBox.TabStop = False
        '
        'FilterLabel
        '
        Me.FilterLabel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.FilterLabel.AutoSize = True
        Me.FilterLabel.ForeColor = Color.DimGray
        Me.FilterLabel.Location = New Point(52, 49)
        Me.FilterLabel.MaximumSize = New Size(630, 0)
        Me.FilterLabel.Name = ResourceStrings.DecodeString(-1519604157)
        Me.FilterLabel.Size = New Size(73, 13)
        Me.FilterLabel.TabIndex = 7
        Me.FilterLabel.Text = ResourceStrings.DecodeString(-1519604104)
        Me.FilterLabel.Visible = False
        '
        'ProgressLabel
        '
        Me.ProgressLabel.AutoSize = True
        Me.ProgressLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 12.0!)
        Me.ProgressLabel.ForeColor = Color.IndianRed
        Me.ProgressLabel.Location = New Point(556, 439)
        Me.ProgressLabel.MaximumSize = New Size(300, 0)
        Me.ProgressLabel.Name = ResourceStrings.DecodeString(-1519604074)
        Me.ProgressLabel.Size = New Size(55, 19)
        Me.ProgressLabel.TabIndex = 20
        Me.ProgressLabel.Text = ResourceStrings.DecodeString(-1519609157)
        Me.ProgressLabel.Visible = False
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.SaveButton.BackColor = Color.FromArgb(15, 96, 15)
        Me.SaveButton.Cursor = Cursors.Hand
        Me.SaveButton.Font = New Font(ResourceStrings.DecodeString(-1519606359), 16.0!)
        Me.SaveButton.ForeColor = Color.WhiteSmoke
        Me.SaveButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519604086)), Image)
        Me.SaveButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.SaveButton.Location = New Point(-161, -22)
        Me.SaveButton.Name = ResourceStrings.DecodeString(-1519604058)
        Me.SaveButton.Padding = New Padding(15, 0, 0, 0)
        Me.SaveButton.Size = New Size(273, 70)
        Me.SaveButton.TabIndex = 22
        Me.SaveButton.Text = ResourceStrings.DecodeString(-1519604012)
        Me.SaveButton.UseVisualStyleBackColor = False
        Me.SaveButton.Visible = False
        '
        'PieChartPanel
        '
        Me.PieChartPanel.Controls.Add(Me.DuplicatesChart)
        Me.PieChartPanel.Location = New Point(0, 0)
        Me.PieChartPanel.Name = ResourceStrings.DecodeString(-1519604025)
        Me.PieChartPanel.Size = New Size(454, 141)
        Me.PieChartPanel.TabIndex = 21
        '
        'DuplicatesChart
        '
        Me.DuplicatesChart.BackColor = Color.Transparent
        Me.DuplicatesChart.BackSecondaryColor = Color.Transparent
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
        Me.DuplicatesChart.ChartAreas.Add(ChartArea1)
        Me.DuplicatesChart.Dock = DockStyle.Fill
        Legend1.BackColor = Color.Transparent
        Legend1.Name = ResourceStrings.DecodeString(-1519603997)
        Legend1.TextWrapThreshold = 40
        Me.DuplicatesChart.Legends.Add(Legend1)
        Me.DuplicatesChart.Location = New Point(0, 0)
        Me.DuplicatesChart.Name = ResourceStrings.DecodeString(-1519604463)
        Me.DuplicatesChart.PaletteCustomColors = New Color() {Color.FromArgb(255, 128, 0), Color.Yellow, Color.Lime, Color.Blue, Color.Magenta, Color.DarkSalmon, Color.LightGreen, Color.SkyBlue}
        Series1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series1.ChartArea = ResourceStrings.DecodeString(-1519603984)
        Series1.IsValueShownAsLabel = True
        Series1.IsVisibleInLegend = False
        Series1.Legend = ResourceStrings.DecodeString(-1519603997)
        Series1.Name = ResourceStrings.DecodeString(-1519604474)
        Series1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.BrightPastel
        Me.DuplicatesChart.Series.Add(Series1)
        Me.DuplicatesChart.Size = New Size(454, 141)
        Me.DuplicatesChart.TabIndex = 0
        Me.DuplicatesChart.Text = ResourceStrings.DecodeString(-1519604428)
        '
        'HashEngine
        '
        Me.HashEngine.SetBorderColor(Color.Gray)
        Me.HashEngine.Controls.Add(Me.FileList)
        Me.HashEngine.SetGradientEndColor(Color.Gainsboro)
        Me.HashEngine.SetGradientStartColor(Color.White)
        Me.HashEngine.SetImage(Nothing)
        Me.HashEngine.SetImageLocation(New Point(4, 4))
        Me.HashEngine.Location = New Point(474, 15)
        Me.HashEngine.Name = ResourceStrings.DecodeString(-1519604421)
        Me.HashEngine.Padding = New Padding(5)
        Me.HashEngine.Size = New Size(385, 149)
        Me.HashEngine.TabIndex = 26
        '
        'FileList
        '
        Me.FileList.AutoSize = True
        Me.FileList.ColumnCount = 2
        Me.FileList.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 89.0!))
        Me.FileList.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.FileList.Controls.Add(Me.ScanStatusLabel, 0, 0)
        Me.FileList.Controls.Add(Me.WastedLabel, 1, 2)
        Me.FileList.Controls.Add(Me.TotalLabel, 1, 0)
        Me.FileList.Controls.Add(Me.SortLabel, 0, 2)
        Me.FileList.Controls.Add(Me.ElapsedTimeLabel, 1, 1)
        Me.FileList.Controls.Add(Me.SummaryLabel, 0, 1)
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
        'ScanStatusLabel
        '
        Me.ScanStatusLabel.AutoSize = True
        Me.ScanStatusLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 10.0!)
        Me.ScanStatusLabel.ForeColor = Color.DimGray
        Me.ScanStatusLabel.Location = New Point(8, 5)
        Me.ScanStatusLabel.Name = ResourceStrings.DecodeString(-1519604408)
        Me.ScanStatusLabel.Padding = New Padding(0, 3, 0, 3)
        Me.ScanStatusLabel.Size = New Size(82, 23)
        Me.ScanStatusLabel.TabIndex = 0
        Me.ScanStatusLabel.Text = ResourceStrings.DecodeString(-1519604353)
        '
        'WastedLabel
        '
        Me.WastedLabel.AutoSize = True
        Me.WastedLabel.Dock = DockStyle.Fill
        Me.WastedLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.WastedLabel.ForeColor = Color.DimGray
        Me.WastedLabel.Location = New Point(97, 51)
        Me.WastedLabel.Name = ResourceStrings.DecodeString(-1519604375)
        Me.WastedLabel.Padding = New Padding(8, 3, 0, 3)
        Me.WastedLabel.Size = New Size(270, 83)
        Me.WastedLabel.TabIndex = 5
        Me.WastedLabel.Text = ResourceStrings.DecodeString(-1519604349)
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Dock = DockStyle.Fill
        Me.TotalLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.TotalLabel.ForeColor = Color.DimGray
        Me.TotalLabel.Location = New Point(97, 5)
        Me.TotalLabel.Name = ResourceStrings.DecodeString(-1519604301)
        Me.TotalLabel.Padding = New Padding(8, 3, 0, 3)
        Me.TotalLabel.Size = New Size(270, 23)
        Me.TotalLabel.TabIndex = 3
        Me.TotalLabel.Text = ResourceStrings.DecodeString(-1519604349)
        '
        'SortLabel
        '
        Me.SortLabel.AutoSize = True
        Me.SortLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 10.0!)
        Me.SortLabel.ForeColor = Color.DimGray
        Me.SortLabel.Location = New Point(8, 51)
        Me.SortLabel.Name = ResourceStrings.DecodeString(-1519604312)
        Me.SortLabel.Padding = New Padding(0, 3, 0, 3)
        Me.SortLabel.Size = New Size(82, 23)
        Me.SortLabel.TabIndex = 2
        Me.SortLabel.Text = ResourceStrings.DecodeString(-1519604258)
        '
        'ElapsedTimeLabel
        '
        Me.ElapsedTimeLabel.AutoSize = True
        Me.ElapsedTimeLabel.Dock = DockStyle.Fill
        Me.ElapsedTimeLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.ElapsedTimeLabel.ForeColor = Color.DimGray
        Me.ElapsedTimeLabel.Location = New Point(97, 28)
        Me.ElapsedTimeLabel.Name = ResourceStrings.DecodeString(-1519604235)
        Me.ElapsedTimeLabel.Padding = New Padding(8, 3, 0, 3)
        Me.ElapsedTimeLabel.Size = New Size(270, 23)
        Me.ElapsedTimeLabel.TabIndex = 4
        Me.ElapsedTimeLabel.Text = ResourceStrings.DecodeString(-1519604349)
        '
        'SummaryLabel
        '
        Me.SummaryLabel.AutoSize = True
        Me.SummaryLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 10.0!)
        Me.SummaryLabel.ForeColor = Color.DimGray
        Me.SummaryLabel.Location = New Point(8, 28)
        Me.SummaryLabel.Name = ResourceStrings.DecodeString(-1519604243)
        Me.SummaryLabel.Padding = New Padding(0, 3, 0, 3)
        Me.SummaryLabel.Size = New Size(83, 23)
        Me.SummaryLabel.TabIndex = 1
        Me.SummaryLabel.Text = ResourceStrings.DecodeString(-1519604717)
        '
        'ThumbCanvas
        '
        Me.ThumbCanvas.Controls.Add(Me.StatusTextLabel)
        Me.ThumbCanvas.Controls.Add(Me.TipLabel)
        Me.ThumbCanvas.Controls.Add(Me.HashList)
        Me.ThumbCanvas.Controls.Add(Me.CountLabel)
        Me.ThumbCanvas.Controls.Add(Me.FilesFoundLabel)
        Me.ThumbCanvas.Controls.Add(Me.SizeValueLabel)
        Me.ThumbCanvas.Controls.Add(Me.BytesLabel)
        Me.ThumbCanvas.Controls.Add(Me.DateLabel)
        Me.ThumbCanvas.Controls.Add(Me.NameLabel)
        Me.ThumbCanvas.Controls.Add(Me.DuplicatesLabel)
        Me.ThumbCanvas.Controls.Add(Me.GroupLabel)
        Me.ThumbCanvas.Controls.Add(Me.WastedSpaceLabel)
        Me.ThumbCanvas.Location = New Point(492, 170)
        Me.ThumbCanvas.Name = ResourceStrings.DecodeString(-1519604724)
        Me.ThumbCanvas.Size = New Size(361, 238)
        Me.ThumbCanvas.TabIndex = 28
        '
        'StatusTextLabel
        '
        Me.StatusTextLabel.AutoSize = True
        Me.StatusTextLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 18.0!)
        Me.StatusTextLabel.ForeColor = Color.DimGray
        Me.StatusTextLabel.Location = New Point(48, 71)
        Me.StatusTextLabel.Name = ResourceStrings.DecodeString(-1519609157)
        Me.StatusTextLabel.Size = New Size(238, 29)
        Me.StatusTextLabel.TabIndex = 9
        Me.StatusTextLabel.Text = ResourceStrings.DecodeString(-1519604703)
        '
        'TipLabel
        '
        Me.TipLabel.AutoSize = True
        Me.TipLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 14.0!)
        Me.TipLabel.ForeColor = Color.Gray
        Me.TipLabel.Location = New Point(185, 208)
        Me.TipLabel.Name = ResourceStrings.DecodeString(-1519604667)
        Me.TipLabel.Size = New Size(17, 23)
        Me.TipLabel.TabIndex = 18
        Me.TipLabel.Text = ResourceStrings.DecodeString(-1519604661)
        '
        'HashList
        '
        Me.HashList.ColumnCount = 3
        Me.HashList.ColumnStyles.Add(New ColumnStyle())
        Me.HashList.ColumnStyles.Add(New ColumnStyle())
        Me.HashList.ColumnStyles.Add(New ColumnStyle())
        Me.HashList.Controls.Add(Me.ErrorLabel, 2, 0)
        Me.HashList.Controls.Add(Me.WarningLabel, 0, 0)
        Me.HashList.Controls.Add(Me.InfoLabel, 1, 0)
        Me.HashList.Location = New Point(43, 108)
        Me.HashList.Name = ResourceStrings.DecodeString(-1519604621)
        Me.HashList.RowCount = 1
        Me.HashList.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.HashList.Size = New Size(294, 26)
        Me.HashList.TabIndex = 10
        '
        'ErrorLabel
        '
        Me.ErrorLabel.AutoSize = True
        Me.ErrorLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 12.0!)
        Me.ErrorLabel.ForeColor = Color.Gray
        Me.ErrorLabel.Location = New Point(107, 0)
        Me.ErrorLabel.Name = ResourceStrings.DecodeString(-1519615806)
        Me.ErrorLabel.Size = New Size(85, 19)
        Me.ErrorLabel.TabIndex = 2
        Me.ErrorLabel.Text = ResourceStrings.DecodeString(-1519604629)
        Me.ErrorLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'WarningLabel
        '
        Me.WarningLabel.AutoSize = True
        Me.WarningLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 12.0!)
        Me.WarningLabel.ForeColor = Color.Gray
        Me.WarningLabel.Location = New Point(3, 0)
        Me.WarningLabel.Name = ResourceStrings.DecodeString(-1519609092)
        Me.WarningLabel.Size = New Size(72, 19)
        Me.WarningLabel.TabIndex = 0
        Me.WarningLabel.Text = ResourceStrings.DecodeString(-1519604582)
        Me.WarningLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 14.0!, FontStyle.Bold)
        Me.InfoLabel.ForeColor = Color.FromArgb(192, 0, 0)
        Me.InfoLabel.Location = New Point(81, 0)
        Me.InfoLabel.Name = ResourceStrings.DecodeString(-1519604597)
        Me.InfoLabel.Size = New Size(20, 22)
        Me.InfoLabel.TabIndex = 1
        Me.InfoLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.InfoLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'CountLabel
        '
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 26.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel.ForeColor = Color.FromArgb(192, 0, 0)
        Me.CountLabel.Location = New Point(154, 27)
        Me.CountLabel.Name = ResourceStrings.DecodeString(-1519604571)
        Me.CountLabel.Size = New Size(35, 40)
        Me.CountLabel.TabIndex = 8
        Me.CountLabel.Text = ResourceStrings.DecodeString(-1519602965)
        '
        'FilesFoundLabel
        '
        Me.FilesFoundLabel.AutoSize = True
        Me.FilesFoundLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.FilesFoundLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.FilesFoundLabel.Location = New Point(219, 156)
        Me.FilesFoundLabel.Name = ResourceStrings.DecodeString(-1519604513)
        Me.FilesFoundLabel.Size = New Size(17, 19)
        Me.FilesFoundLabel.TabIndex = 12
        Me.FilesFoundLabel.Text = ResourceStrings.DecodeString(-1519602965)
        '
        'SizeValueLabel
        '
        Me.SizeValueLabel.AutoSize = True
        Me.SizeValueLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 11.0!)
        Me.SizeValueLabel.ForeColor = Color.Gray
        Me.SizeValueLabel.Location = New Point(82, 209)
        Me.SizeValueLabel.Name = ResourceStrings.DecodeString(-1519604534)
        Me.SizeValueLabel.Size = New Size(86, 18)
        Me.SizeValueLabel.TabIndex = 17
        Me.SizeValueLabel.Text = ResourceStrings.DecodeString(-1519604488)
        '
        'BytesLabel
        '
        Me.BytesLabel.AutoSize = True
        Me.BytesLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 14.0!)
        Me.BytesLabel.ForeColor = Color.Gray
        Me.BytesLabel.Location = New Point(185, 180)
        Me.BytesLabel.Name = ResourceStrings.DecodeString(-1519594729)
        Me.BytesLabel.Size = New Size(17, 23)
        Me.BytesLabel.TabIndex = 15
        Me.BytesLabel.Text = ResourceStrings.DecodeString(-1519604661)
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 11.0!)
        Me.DateLabel.ForeColor = Color.Gray
        Me.DateLabel.Location = New Point(82, 185)
        Me.DateLabel.Name = ResourceStrings.DecodeString(-1519594747)
        Me.DateLabel.Size = New Size(95, 18)
        Me.DateLabel.TabIndex = 14
        Me.DateLabel.Text = ResourceStrings.DecodeString(-1519594741)
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 14.0!)
        Me.NameLabel.ForeColor = Color.Gray
        Me.NameLabel.Location = New Point(185, 154)
        Me.NameLabel.Name = ResourceStrings.DecodeString(-1519594713)
        Me.NameLabel.Size = New Size(17, 23)
        Me.NameLabel.TabIndex = 11
        Me.NameLabel.Text = ResourceStrings.DecodeString(-1519604661)
        '
        'DuplicatesLabel
        '
        Me.DuplicatesLabel.AutoSize = True
        Me.DuplicatesLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.DuplicatesLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.DuplicatesLabel.Location = New Point(219, 184)
        Me.DuplicatesLabel.Name = ResourceStrings.DecodeString(-1519594667)
        Me.DuplicatesLabel.Size = New Size(17, 19)
        Me.DuplicatesLabel.TabIndex = 16
        Me.DuplicatesLabel.Text = ResourceStrings.DecodeString(-1519602965)
        '
        'GroupLabel
        '
        Me.GroupLabel.AutoSize = True
        Me.GroupLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.GroupLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.GroupLabel.Location = New Point(219, 211)
        Me.GroupLabel.Name = ResourceStrings.DecodeString(-1519594686)
        Me.GroupLabel.Size = New Size(17, 19)
        Me.GroupLabel.TabIndex = 19
        Me.GroupLabel.Text = ResourceStrings.DecodeString(-1519602965)
        '
        'WastedSpaceLabel
        '
        Me.WastedSpaceLabel.AutoSize = True
        Me.WastedSpaceLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 11.0!)
        Me.WastedSpaceLabel.ForeColor = Color.Gray
        Me.WastedSpaceLabel.Location = New Point(81, 163)
        Me.WastedSpaceLabel.Name = ResourceStrings.DecodeString(-1519594630)
        Me.WastedSpaceLabel.Size = New Size(78, 18)
        Me.WastedSpaceLabel.TabIndex = 13
        Me.WastedSpaceLabel.Text = ResourceStrings.DecodeString(-1519594648)
        '
        'PreviewCanvas
        '
        Me.PreviewCanvas.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.PreviewCanvas.Controls.Add(Me.ElapsedLabel)
        Me.PreviewCanvas.Controls.Add(Me.ChartTitleLabel)
        Me.PreviewCanvas.Controls.Add(Me.HashLabel)
        Me.PreviewCanvas.Controls.Add(Me.ProgressTracker)
        Me.PreviewCanvas.Location = New Point(29, -290)
        Me.PreviewCanvas.Name = ResourceStrings.DecodeString(-1519594619)
        Me.PreviewCanvas.Size = New Size(457, 336)
        Me.PreviewCanvas.TabIndex = 27
        '
        'ElapsedLabel
        '
        Me.ElapsedLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 14.0!)
        Me.ElapsedLabel.ForeColor = Color.DarkSlateBlue
        Me.ElapsedLabel.Location = New Point(8, 306)
        Me.ElapsedLabel.Name = ResourceStrings.DecodeString(-1519594616)
        Me.ElapsedLabel.Size = New Size(399, 24)
        Me.ElapsedLabel.TabIndex = 0
        Me.ElapsedLabel.Text = ResourceStrings.DecodeString(-1519594565)
        Me.ElapsedLabel.TextAlign = ContentAlignment.MiddleCenter
        Me.ElapsedLabel.Visible = False
        '
        'ChartTitleLabel
        '
        Me.ChartTitleLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.25!)
        Me.ChartTitleLabel.ForeColor = Color.DimGray
        Me.ChartTitleLabel.Location = New Point(133, 289)
        Me.ChartTitleLabel.Name = ResourceStrings.DecodeString(-1519594578)
        Me.ChartTitleLabel.Size = New Size(108, 18)
        Me.ChartTitleLabel.TabIndex = 3
        Me.ChartTitleLabel.Text = ResourceStrings.DecodeString(-1519594560)
        Me.ChartTitleLabel.Visible = False
        '
        'HashLabel
        '
        Me.HashLabel.AutoSize = True
        Me.HashLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.HashLabel.ForeColor = Color.DimGray
        Me.HashLabel.Location = New Point(238, 290)
        Me.HashLabel.Name = ResourceStrings.DecodeString(-1519594498)
        Me.HashLabel.Size = New Size(57, 14)
        Me.HashLabel.TabIndex = 4
        Me.HashLabel.Text = ResourceStrings.DecodeString(-1519594988)
        Me.HashLabel.Visible = False
        '
        'ProgressTracker
        '
        Me.ProgressTracker.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519595003)), Image)
        Me.ProgressTracker.BackgroundImageLayout = ImageLayout.Stretch
        Me.ProgressTracker.SetCenterColor(Color.White)
        Me.ProgressTracker.SetRingScale(0.7!)
        Me.ProgressTracker.Controls.Add(Me.StopScanButton)
        Me.ProgressTracker.Controls.Add(Me.OpenFolderButton)
        Me.ProgressTracker.Controls.Add(Me.ChartLegendLabel)
        Me.ProgressTracker.Font = New Font(ResourceStrings.DecodeString(-1519608572), 30.0!, FontStyle.Bold)
        Me.ProgressTracker.ForeColor = Color.LightSlateGray
        Me.ProgressTracker.Location = New Point(71, 4)
        Me.ProgressTracker.MinimumSize = New Size(100, 75)
        Me.ProgressTracker.Name = ResourceStrings.DecodeString(-1519594964)
        Me.ProgressTracker.SetAnimationMode(1)
        Me.ProgressTracker.Size = New Size(280, 280)
        Me.ProgressTracker.TabIndex = 30
        Me.ProgressTracker.SetOverlayColor(Color.Transparent)
        Me.ProgressTracker.SetLevel(0.0!)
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
        Me.StopScanButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 12.0!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.StopScanButton.ForeColor = Color.MidnightBlue
        Me.StopScanButton.Location = New Point(89, 223)
        Me.StopScanButton.Margin = New Padding(1)
        Me.StopScanButton.Name = ResourceStrings.DecodeString(-1519594937)
        Me.StopScanButton.Size = New Size(105, 35)
        Me.StopScanButton.TabIndex = 25
        Me.StopScanButton.Text = ResourceStrings.DecodeString(-1519594890)
        Me.StopScanButton.UseVisualStyleBackColor = False
        '
        'OpenFolderButton
        '
        Me.OpenFolderButton.BackColor = Color.Transparent
        Me.OpenFolderButton.Cursor = Cursors.Hand
        Me.OpenFolderButton.FlatAppearance.BorderColor = Color.FromArgb(203, 198, 214)
        Me.OpenFolderButton.FlatAppearance.BorderSize = 0
        Me.OpenFolderButton.FlatAppearance.MouseDownBackColor = Color.FromArgb(203, 198, 214)
        Me.OpenFolderButton.FlatAppearance.MouseOverBackColor = Color.Transparent
        Me.OpenFolderButton.FlatStyle = FlatStyle.Flat
        Me.OpenFolderButton.Font = New Font(ResourceStrings.DecodeString(-1519608572), 12.25!)
        Me.OpenFolderButton.ForeColor = Color.Maroon
        Me.OpenFolderButton.Location = New Point(89, 223)
        Me.OpenFolderButton.Margin = New Padding(1)
        Me.OpenFolderButton.Name = ResourceStrings.DecodeString(-1519594885)
        Me.OpenFolderButton.Size = New Size(105, 35)
        Me.OpenFolderButton.TabIndex = 24
        Me.OpenFolderButton.Text = ResourceStrings.DecodeString(-1519594860)
        Me.OpenFolderButton.UseVisualStyleBackColor = False
        '
        'ChartLegendLabel
        '
        Me.ChartLegendLabel.AutoSize = True
        Me.ChartLegendLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 11.0!)
        Me.ChartLegendLabel.ForeColor = Color.DimGray
        Me.ChartLegendLabel.Location = New Point(108, 193)
        Me.ChartLegendLabel.Name = ResourceStrings.DecodeString(-1519594876)
        Me.ChartLegendLabel.Size = New Size(66, 18)
        Me.ChartLegendLabel.TabIndex = 6
        Me.ChartLegendLabel.Text = ResourceStrings.DecodeString(-1519594988)
        '
        'LogTab
        '
        Me.LogTab.Controls.Add(Me.ToolbarPanel)
        Me.LogTab.Controls.Add(Me.ActionPanel)
        Me.LogTab.Location = New Point(4, 5)
        Me.LogTab.Name = ResourceStrings.DecodeString(-1519594831)
        Me.LogTab.Padding = New Padding(5, 10, 3, 3)
        Me.LogTab.Size = New Size(888, 530)
        Me.LogTab.TabIndex = 2
        Me.LogTab.Text = ResourceStrings.DecodeString(-1519594796)
        Me.LogTab.UseVisualStyleBackColor = True
        '
        'ToolbarPanel
        '
        Me.ToolbarPanel.BackColor = Color.White
        Me.ToolbarPanel.Controls.Add(Me.MainSplitContainer)
        Me.ToolbarPanel.Dock = DockStyle.Fill
        Me.ToolbarPanel.Location = New Point(5, 76)
        Me.ToolbarPanel.Name = ResourceStrings.DecodeString(-1519594804)
        Me.ToolbarPanel.Padding = New Padding(2)
        Me.ToolbarPanel.Size = New Size(184, 12)
        Me.ToolbarPanel.TabIndex = 1
        '
        'MainSplitContainer
        '
        Me.MainSplitContainer.BackColor = Color.White
        Me.MainSplitContainer.Dock = DockStyle.Fill
        Me.MainSplitContainer.Location = New Point(2, 2)
        Me.MainSplitContainer.Name = ResourceStrings.DecodeString(-1519594753)
        '
        'MainSplitContainer.Panel1
        '
        Me.MainSplitContainer.Panel1.Controls.Add(Me.ResultTabControl)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.BrowsePanel)
        '
        'MainSplitContainer.Panel2
        '
        Me.MainSplitContainer.Panel2.Controls.Add(Me.StatusPanel)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.InfoPanel)
        Me.MainSplitContainer.Size = New Size(180, 8)
        Me.MainSplitContainer.SplitterDistance = 122
        Me.MainSplitContainer.TabIndex = 0
        '
        'ResultTabControl
        '
        Me.ResultTabControl.Controls.Add(Me.HistoryTab)
        Me.ResultTabControl.Controls.Add(Me.ResultsGridTab)
        Me.ResultTabControl.Controls.Add(Me.PreviewTab)
        Me.ResultTabControl.Dock = DockStyle.Fill
        Me.ResultTabControl.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Bold)
        Me.ResultTabControl.ItemSize = New Size(120, 30)
        Me.ResultTabControl.Location = New Point(0, 0)
        Me.ResultTabControl.Name = ResourceStrings.DecodeString(-1519594774)
        Me.ResultTabControl.SelectedIndex = 0
        Me.ResultTabControl.Size = New Size(122, 0)
        Me.ResultTabControl.SizeMode = TabSizeMode.Fixed
        Me.ResultTabControl.TabIndex = 0
        '
        'HistoryTab
        '
        Me.HistoryTab.Controls.Add(Me.ExclusionGrid)
        Me.HistoryTab.Location = New Point(4, 34)
        Me.HistoryTab.Name = ResourceStrings.DecodeString(-1519595264)
        Me.HistoryTab.Padding = New Padding(3)
        Me.HistoryTab.Size = New Size(114, 0)
        Me.HistoryTab.TabIndex = 0
        Me.HistoryTab.Text = ResourceStrings.DecodeString(-1519595201)
        Me.HistoryTab.UseVisualStyleBackColor = True
        '
        'ExclusionGrid
        '
        Me.ExclusionGrid.AllowUserToAddRows = False
        Me.ExclusionGrid.AllowUserToDeleteRows = False
        Me.ExclusionGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExclusionGrid.Dock = DockStyle.Fill
        Me.ExclusionGrid.Location = New Point(3, 3)
        Me.ExclusionGrid.MultiSelect = False
        Me.ExclusionGrid.Name = ResourceStrings.DecodeString(-1519595179)
        Me.ExclusionGrid.RowHeadersVisible = False
        Me.ExclusionGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.ExclusionGrid.Size = New Size(108, 0)
        Me.ExclusionGrid.TabIndex = 0
        '
        'ResultsGridTab
        '
        Me.ResultsGridTab.Controls.Add(Me.DuplicateGrid)
        Me.ResultsGridTab.Location = New Point(4, 34)
        Me.ResultsGridTab.Name = ResourceStrings.DecodeString(-1519595200)
        Me.ResultsGridTab.Padding = New Padding(3)
        Me.ResultsGridTab.Size = New Size(114, 0)
        Me.ResultsGridTab.TabIndex = 1
        Me.ResultsGridTab.Text = ResourceStrings.DecodeString(-1519595143)
        Me.ResultsGridTab.UseVisualStyleBackColor = True
        '
        'DuplicateGrid
        '
        Me.DuplicateGrid.AllowUserToAddRows = False
        Me.DuplicateGrid.AllowUserToDeleteRows = False
        Me.DuplicateGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DuplicateGrid.Dock = DockStyle.Fill
        Me.DuplicateGrid.Location = New Point(3, 3)
        Me.DuplicateGrid.MultiSelect = False
        Me.DuplicateGrid.Name = ResourceStrings.DecodeString(-1519595153)
        Me.DuplicateGrid.RowHeadersVisible = False
        Me.DuplicateGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DuplicateGrid.Size = New Size(108, 0)
        Me.DuplicateGrid.TabIndex = 0
        '
        'PreviewTab
        '
        Me.PreviewTab.Controls.Add(Me.FileGrid)
        Me.PreviewTab.Location = New Point(4, 34)
        Me.PreviewTab.Name = ResourceStrings.DecodeString(-1519595135)
        Me.PreviewTab.Padding = New Padding(3)
        Me.PreviewTab.Size = New Size(114, 0)
        Me.PreviewTab.TabIndex = 2
        Me.PreviewTab.Text = ResourceStrings.DecodeString(-1519595079)
        Me.PreviewTab.UseVisualStyleBackColor = True
        '
        'FileGrid
        '
        Me.FileGrid.AllowUserToAddRows = False
        Me.FileGrid.AllowUserToDeleteRows = False
        Me.FileGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FileGrid.Dock = DockStyle.Fill
        Me.FileGrid.Location = New Point(3, 3)
        Me.FileGrid.Name = ResourceStrings.DecodeString(-1519595096)
        Me.FileGrid.RowHeadersVisible = False
        Me.FileGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.FileGrid.Size = New Size(108, 0)
        Me.FileGrid.TabIndex = 0
        '
        'BrowsePanel
        '
        Me.BrowsePanel.Controls.Add(Me.LayoutPanel)
        Me.BrowsePanel.Dock = DockStyle.Bottom
        Me.BrowsePanel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.BrowsePanel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.BrowsePanel.Location = New Point(0, -22)
        Me.BrowsePanel.Margin = New Padding(1, 3, 3, 3)
        Me.BrowsePanel.Name = ResourceStrings.DecodeString(-1519595070)
        Me.BrowsePanel.Size = New Size(122, 30)
        Me.BrowsePanel.TabIndex = 1
        '
        'LayoutPanel
        '
        Me.LayoutPanel.ColumnCount = 8
        Me.LayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 88.0!))
        Me.LayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.LayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120.0!))
        Me.LayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.LayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 88.0!))
        Me.LayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.LayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 88.0!))
        Me.LayoutPanel.ColumnStyles.Add(New ColumnStyle())
        Me.LayoutPanel.Controls.Add(Me.TitleLabel, 0, 0)
        Me.LayoutPanel.Controls.Add(Me.GridCountLabel, 7, 0)
        Me.LayoutPanel.Controls.Add(Me.GridSizeLabel, 1, 0)
        Me.LayoutPanel.Controls.Add(Me.PathLabel, 6, 0)
        Me.LayoutPanel.Controls.Add(Me.GridHashLabel, 2, 0)
        Me.LayoutPanel.Controls.Add(Me.GridDateLabel, 5, 0)
        Me.LayoutPanel.Controls.Add(Me.GridTypeLabel, 3, 0)
        Me.LayoutPanel.Controls.Add(Me.GridNameLabel, 4, 0)
        Me.LayoutPanel.Dock = DockStyle.Fill
        Me.LayoutPanel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0!)
        Me.LayoutPanel.Location = New Point(0, 0)
        Me.LayoutPanel.Name = ResourceStrings.DecodeString(-1519608825)
        Me.LayoutPanel.RowCount = 1
        Me.LayoutPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.LayoutPanel.Size = New Size(122, 30)
        Me.LayoutPanel.TabIndex = 0
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Dock = DockStyle.Left
        Me.TitleLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.TitleLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.TitleLabel.Location = New Point(0, 0)
        Me.TitleLabel.Margin = New Padding(0)
        Me.TitleLabel.Name = ResourceStrings.DecodeString(-1519595024)
        Me.TitleLabel.Size = New Size(86, 30)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = ResourceStrings.DecodeString(-1519594741)
        Me.TitleLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'GridCountLabel
        '
        Me.GridCountLabel.AutoSize = True
        Me.GridCountLabel.Dock = DockStyle.Left
        Me.GridCountLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.GridCountLabel.ForeColor = Color.MediumBlue
        Me.GridCountLabel.Location = New Point(433, 1)
        Me.GridCountLabel.Margin = New Padding(1)
        Me.GridCountLabel.Name = ResourceStrings.DecodeString(-1519595034)
        Me.GridCountLabel.Size = New Size(14, 28)
        Me.GridCountLabel.TabIndex = 7
        Me.GridCountLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.GridCountLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'GridSizeLabel
        '
        Me.GridSizeLabel.AutoSize = True
        Me.GridSizeLabel.Dock = DockStyle.Left
        Me.GridSizeLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.GridSizeLabel.ForeColor = Color.MediumBlue
        Me.GridSizeLabel.Location = New Point(89, 1)
        Me.GridSizeLabel.Margin = New Padding(1)
        Me.GridSizeLabel.Name = ResourceStrings.DecodeString(-1519595489)
        Me.GridSizeLabel.Size = New Size(14, 28)
        Me.GridSizeLabel.TabIndex = 1
        Me.GridSizeLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.GridSizeLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'PathLabel
        '
        Me.PathLabel.AutoSize = True
        Me.PathLabel.Dock = DockStyle.Right
        Me.PathLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.PathLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.PathLabel.Location = New Point(351, 0)
        Me.PathLabel.Margin = New Padding(0)
        Me.PathLabel.Name = ResourceStrings.DecodeString(-1519595470)
        Me.PathLabel.Size = New Size(81, 30)
        Me.PathLabel.TabIndex = 6
        Me.PathLabel.Text = ResourceStrings.DecodeString(-1519595488)
        Me.PathLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'GridHashLabel
        '
        Me.GridHashLabel.AutoSize = True
        Me.GridHashLabel.Dock = DockStyle.Right
        Me.GridHashLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.GridHashLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.GridHashLabel.Location = New Point(106, 0)
        Me.GridHashLabel.Margin = New Padding(0)
        Me.GridHashLabel.Name = ResourceStrings.DecodeString(-1519595428)
        Me.GridHashLabel.Size = New Size(118, 30)
        Me.GridHashLabel.TabIndex = 2
        Me.GridHashLabel.Text = ResourceStrings.DecodeString(-1519595454)
        Me.GridHashLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'GridDateLabel
        '
        Me.GridDateLabel.AutoSize = True
        Me.GridDateLabel.Dock = DockStyle.Left
        Me.GridDateLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.GridDateLabel.ForeColor = Color.MediumBlue
        Me.GridDateLabel.Location = New Point(329, 1)
        Me.GridDateLabel.Margin = New Padding(1)
        Me.GridDateLabel.Name = ResourceStrings.DecodeString(-1519595418)
        Me.GridDateLabel.Size = New Size(14, 28)
        Me.GridDateLabel.TabIndex = 5
        Me.GridDateLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.GridDateLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'GridTypeLabel
        '
        Me.GridTypeLabel.AutoSize = True
        Me.GridTypeLabel.Dock = DockStyle.Left
        Me.GridTypeLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.GridTypeLabel.ForeColor = Color.MediumBlue
        Me.GridTypeLabel.Location = New Point(225, 1)
        Me.GridTypeLabel.Margin = New Padding(1)
        Me.GridTypeLabel.Name = ResourceStrings.DecodeString(-1519595367)
        Me.GridTypeLabel.Size = New Size(14, 28)
        Me.GridTypeLabel.TabIndex = 3
        Me.GridTypeLabel.Text = ResourceStrings.DecodeString(-1519602965)
        Me.GridTypeLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'GridNameLabel
        '
        Me.GridNameLabel.AutoSize = True
        Me.GridNameLabel.Dock = DockStyle.Right
        Me.GridNameLabel.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.5!)
        Me.GridNameLabel.ForeColor = Color.FromArgb(64, 64, 64)
        Me.GridNameLabel.Location = New Point(243, 0)
        Me.GridNameLabel.Margin = New Padding(0)
        Me.GridNameLabel.Name = ResourceStrings.DecodeString(-1519595344)
        Me.GridNameLabel.Size = New Size(85, 30)
        Me.GridNameLabel.TabIndex = 4
        Me.GridNameLabel.Text = ResourceStrings.DecodeString(-1519595354)
        Me.GridNameLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'StatusPanel
        '
        Me.StatusPanel.Controls.Add(Me.DetailsBox)
        Me.StatusPanel.Controls.Add(Me.PreviewHostPanel)
        Me.StatusPanel.Controls.Add(Me.Thumbnail)
        Me.StatusPanel.Dock = DockStyle.Fill
        Me.StatusPanel.Location = New Point(0, 0)
        Me.StatusPanel.Name = ResourceStrings.DecodeString(-1519609515)
        Me.StatusPanel.Padding = New Padding(0, 30, 0, 0)
        Me.StatusPanel.Size = New Size(54, 0)
        Me.StatusPanel.TabIndex = 0
        '
        'DetailsBox
        '
        Me.DetailsBox.Location = New Point(17, 12)
        Me.DetailsBox.Name = ResourceStrings.DecodeString(-1519595299)
        Me.DetailsBox.ReadOnly = True
        Me.DetailsBox.Size = New Size(74, 63)
        Me.DetailsBox.TabIndex = 0
        Me.DetailsBox.Text = ""
        Me.DetailsBox.Visible = False
        '
        'PreviewHostPanel
        '
        Me.PreviewHostPanel.Location = New Point(19, 118)
        Me.PreviewHostPanel.Name = ResourceStrings.DecodeString(-1519595316)
        Me.PreviewHostPanel.Size = New Size(91, 42)
        Me.PreviewHostPanel.TabIndex = 1
        '
        'Thumbnail
        '
        Me.Thumbnail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Thumbnail.ImeMode = ImeMode.NoControl
        Me.Thumbnail.Location = New Point(116, 63)
        Me.Thumbnail.Name = ResourceStrings.DecodeString(-1519595266)
        Me.Thumbnail.Size = New Size(3, 0)
        Me.Thumbnail.SizeMode = PictureBoxSizeMode.Zoom
        Me.Thumbnail.TabIndex = 1
        Me.Thumbnail.TabStop = False
        Me.Thumbnail.Visible = False
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = Color.Transparent
        Me.InfoPanel.Controls.Add(Me.HoverLabel)
        Me.InfoPanel.Dock = DockStyle.Bottom
        Me.InfoPanel.Location = New Point(0, -29)
        Me.InfoPanel.Name = ResourceStrings.DecodeString(-1519595288)
        Me.InfoPanel.Size = New Size(54, 37)
        Me.InfoPanel.TabIndex = 1
        '
        'HoverLabel
        '
        Me.HoverLabel.Dock = DockStyle.Fill
        Me.HoverLabel.Font = New Font(ResourceStrings.DecodeString(-1519606359), 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.HoverLabel.ForeColor = Color.FromArgb(0, 0, 192)
        Me.HoverLabel.Location = New Point(0, 0)
        Me.HoverLabel.Name = ResourceStrings.DecodeString(-1519593697)
        Me.HoverLabel.Size = New Size(54, 37)
        Me.HoverLabel.TabIndex = 0
        Me.HoverLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'ActionPanel
        '
        Me.ActionPanel.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Me.ActionPanel.BackColor = Color.White
        Me.ActionPanel.Controls.Add(Me.Scanner)
        Me.ActionPanel.Dock = DockStyle.Top
        Me.ActionPanel.ForeColor = Color.Black
        Me.ActionPanel.Location = New Point(5, 10)
        Me.ActionPanel.Name = ResourceStrings.DecodeString(-1519593679)
        Me.ActionPanel.Padding = New Padding(0, 10, 0, 10)
        Me.ActionPanel.Size = New Size(184, 66)
        Me.ActionPanel.TabIndex = 0
        '
        'Scanner
        '
        Me.Scanner.SetBorderColor(Color.Gray)
        Me.Scanner.Controls.Add(Me.ScanButton)
        Me.Scanner.Controls.Add(Me.CancelScanButton)
        Me.Scanner.Controls.Add(Me.FolderCombo)
        Me.Scanner.Controls.Add(Me.FolderCaptionLabel)
        Me.Scanner.Controls.Add(Me.FolderBrowseButton)
        Me.Scanner.Controls.Add(Me.SelectAllFilesButton)
        Me.Scanner.Dock = DockStyle.Fill
        Me.Scanner.SetGradientEndColor(Color.LightSteelBlue)
        Me.Scanner.SetGradientStartColor(Color.Snow)
        Me.Scanner.SetImage(Nothing)
        Me.Scanner.SetImageLocation(New Point(4, 4))
        Me.Scanner.Location = New Point(0, 10)
        Me.Scanner.Name = ResourceStrings.DecodeString(-1519593689)
        Me.Scanner.SetShadowOffset(6)
        Me.Scanner.SetCornerRadius(4)
        Me.Scanner.Size = New Size(184, 46)
        Me.Scanner.TabIndex = 0
        '
        'ScanButton
        '
        Me.ScanButton.BackColor = Color.Transparent
        Me.ScanButton.Cursor = Cursors.Hand
        Me.ScanButton.FlatAppearance.BorderSize = 0
        Me.ScanButton.FlatAppearance.MouseOverBackColor = Color.PowderBlue
        Me.ScanButton.FlatStyle = FlatStyle.Flat
        Me.ScanButton.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.ScanButton.ForeColor = Color.FromArgb(144, 126, 18)
        Me.ScanButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593648)), Image)
        Me.ScanButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.ScanButton.Location = New Point(633, 8)
        Me.ScanButton.Name = ResourceStrings.DecodeString(-1519593614)
        Me.ScanButton.Padding = New Padding(5, 0, 5, 0)
        Me.ScanButton.Size = New Size(169, 27)
        Me.ScanButton.TabIndex = 4
        Me.ScanButton.Text = ResourceStrings.DecodeString(-1519593578)
        Me.ScanButton.TextAlign = ContentAlignment.MiddleRight
        Me.ScanButton.UseVisualStyleBackColor = False
        '
        'CancelScanButton
        '
        Me.CancelScanButton.BackColor = Color.Transparent
        Me.CancelScanButton.Cursor = Cursors.Hand
        Me.CancelScanButton.FlatAppearance.BorderSize = 0
        Me.CancelScanButton.FlatAppearance.MouseOverBackColor = Color.PowderBlue
        Me.CancelScanButton.FlatStyle = FlatStyle.Flat
        Me.CancelScanButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593586)), Image)
        Me.CancelScanButton.Location = New Point(817, 8)
        Me.CancelScanButton.Name = ResourceStrings.DecodeString(-1519593555)
        Me.CancelScanButton.Size = New Size(45, 23)
        Me.CancelScanButton.TabIndex = 5
        Me.CancelScanButton.UseVisualStyleBackColor = False
        '
        'FolderCombo
        '
        Me.FolderCombo.DropDownStyle = ComboBoxStyle.DropDownList
        Me.FolderCombo.FlatStyle = FlatStyle.Popup
        Me.FolderCombo.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.FolderCombo.ForeColor = Color.Navy
        Me.FolderCombo.FormattingEnabled = True
        Me.FolderCombo.Location = New Point(79, 10)
        Me.FolderCombo.Name = ResourceStrings.DecodeString(-1519593510)
        Me.FolderCombo.Size = New Size(149, 22)
        Me.FolderCombo.TabIndex = 1
        '
        'FolderCaptionLabel
        '
        Me.FolderCaptionLabel.AutoSize = True
        Me.FolderCaptionLabel.BackColor = Color.Transparent
        Me.FolderCaptionLabel.ForeColor = Color.Navy
        Me.FolderCaptionLabel.Location = New Point(6, 14)
        Me.FolderCaptionLabel.Name = ResourceStrings.DecodeString(-1519593484)
        Me.FolderCaptionLabel.Size = New Size(71, 13)
        Me.FolderCaptionLabel.TabIndex = 0
        Me.FolderCaptionLabel.Text = ResourceStrings.DecodeString(-1519593496)
        '
        'FolderBrowseButton
        '
        Me.FolderBrowseButton.BackColor = Color.Transparent
        Me.FolderBrowseButton.Cursor = Cursors.Hand
        Me.FolderBrowseButton.FlatAppearance.BorderSize = 0
        Me.FolderBrowseButton.FlatAppearance.MouseOverBackColor = Color.PowderBlue
        Me.FolderBrowseButton.FlatStyle = FlatStyle.Flat
        Me.FolderBrowseButton.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!)
        Me.FolderBrowseButton.ForeColor = Color.Navy
        Me.FolderBrowseButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593977)), Image)
        Me.FolderBrowseButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.FolderBrowseButton.Location = New Point(237, 8)
        Me.FolderBrowseButton.Name = ResourceStrings.DecodeString(-1519593946)
        Me.FolderBrowseButton.Padding = New Padding(11, 0, 11, 0)
        Me.FolderBrowseButton.Size = New Size(169, 27)
        Me.FolderBrowseButton.TabIndex = 2
        Me.FolderBrowseButton.Text = ResourceStrings.DecodeString(-1519593893)
        Me.FolderBrowseButton.TextAlign = ContentAlignment.MiddleRight
        Me.FolderBrowseButton.UseVisualStyleBackColor = False
        '
        'SelectAllFilesButton
        '
        Me.SelectAllFilesButton.BackColor = Color.Transparent
        Me.SelectAllFilesButton.Cursor = Cursors.Hand
        Me.SelectAllFilesButton.FlatAppearance.BorderColor = Color.Gainsboro
        Me.SelectAllFilesButton.FlatAppearance.BorderSize = 0
        Me.SelectAllFilesButton.FlatAppearance.MouseOverBackColor = Color.PowderBlue
        Me.SelectAllFilesButton.FlatStyle = FlatStyle.Flat
        Me.SelectAllFilesButton.Font = New Font(ResourceStrings.DecodeString(-1519606359), 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllFilesButton.ForeColor = Color.ForestGreen
        Me.SelectAllFilesButton.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593870)), Image)
        Me.SelectAllFilesButton.ImageAlign = ContentAlignment.MiddleLeft
        Me.SelectAllFilesButton.Location = New Point(450, 8)
        Me.SelectAllFilesButton.Name = ResourceStrings.DecodeString(-1519593825)
        Me.SelectAllFilesButton.Padding = New Padding(5, 0, 5, 0)
        Me.SelectAllFilesButton.Size = New Size(169, 27)
        Me.SelectAllFilesButton.TabIndex = 3
        Me.SelectAllFilesButton.Text = ResourceStrings.DecodeString(-1519593806)
        Me.SelectAllFilesButton.TextAlign = ContentAlignment.MiddleRight
        Me.SelectAllFilesButton.UseVisualStyleBackColor = False
        '
        'MouseCanvas
        '
        Me.MouseCanvas.BackColor = Color.LightSteelBlue
        Me.MouseCanvas.BackgroundImage = ImageResources.GetHeaderBackground()
        Me.MouseCanvas.BackgroundImageLayout = ImageLayout.Stretch
        Me.MouseCanvas.Controls.Add(Me.RadioSelected)
        Me.MouseCanvas.Controls.Add(Me.RadioDuplicates)
        Me.MouseCanvas.Controls.Add(Me.RadioAll)
        Me.MouseCanvas.Controls.Add(Me.NoteLabel)
        Me.MouseCanvas.Controls.Add(Me.LogoPicture)
        Me.MouseCanvas.Controls.Add(Me.ExportButton)
        Me.MouseCanvas.Controls.Add(Me.SaveReportButton)
        Me.MouseCanvas.Controls.Add(Me.OpenButton)
        Me.MouseCanvas.Controls.Add(Me.MoveFilesButton)
        Me.MouseCanvas.Controls.Add(Me.DeleteFilesButton)
        Me.MouseCanvas.Controls.Add(Me.OptionsLabel)
        Me.MouseCanvas.Dock = DockStyle.Top
        Me.MouseCanvas.Location = New Point(2, 2)
        Me.MouseCanvas.Name = ResourceStrings.DecodeString(-1519593776)
        Me.MouseCanvas.Size = New Size(896, 84)
        Me.MouseCanvas.TabIndex = 0
        '
        'RadioSelected
        '
        Me.RadioSelected.Appearance = Appearance.Button
        Me.RadioSelected.BackColor = Color.Transparent
        Me.RadioSelected.BackgroundImageLayout = ImageLayout.Stretch
        Me.RadioSelected.Checked = True
        Me.RadioSelected.Cursor = Cursors.Hand
        Me.RadioSelected.FlatAppearance.BorderSize = 0
        Me.RadioSelected.FlatAppearance.MouseOverBackColor = Color.Lavender
        Me.RadioSelected.FlatStyle = FlatStyle.Flat
        Me.RadioSelected.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.RadioSelected.ForeColor = Color.Black
        Me.RadioSelected.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519593778)), Image)
        Me.RadioSelected.ImageAlign = ContentAlignment.TopCenter
        Me.RadioSelected.Location = New Point(318, 23)
        Me.RadioSelected.Name = ResourceStrings.DecodeString(-1519593758)
        Me.RadioSelected.Padding = New Padding(0, 0, 0, 1)
        Me.RadioSelected.Size = New Size(119, 65)
        Me.RadioSelected.TabIndex = 0
        Me.RadioSelected.TabStop = True
        Me.RadioSelected.Text = ResourceStrings.DecodeString(-1519615442)
        Me.RadioSelected.TextAlign = ContentAlignment.BottomCenter
        Me.RadioSelected.UseVisualStyleBackColor = False
        '
        'RadioDuplicates
        '
        Me.RadioDuplicates.Appearance = Appearance.Button
        Me.RadioDuplicates.BackColor = Color.Transparent
        Me.RadioDuplicates.BackgroundImageLayout = ImageLayout.Stretch
        Me.RadioDuplicates.Cursor = Cursors.Hand
        Me.RadioDuplicates.FlatAppearance.BorderSize = 0
        Me.RadioDuplicates.FlatAppearance.MouseOverBackColor = Color.Lavender
        Me.RadioDuplicates.FlatStyle = FlatStyle.Flat
        Me.RadioDuplicates.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.RadioDuplicates.ForeColor = Color.White
        Me.RadioDuplicates.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594216)), Image)
        Me.RadioDuplicates.ImageAlign = ContentAlignment.TopCenter
        Me.RadioDuplicates.Location = New Point(468, 23)
        Me.RadioDuplicates.Name = ResourceStrings.DecodeString(-1519594180)
        Me.RadioDuplicates.Padding = New Padding(0, 0, 0, 1)
        Me.RadioDuplicates.Size = New Size(119, 65)
        Me.RadioDuplicates.TabIndex = 0
        Me.RadioDuplicates.TabStop = True
        Me.RadioDuplicates.Text = ResourceStrings.DecodeString(-1519604137)
        Me.RadioDuplicates.TextAlign = ContentAlignment.BottomCenter
        Me.RadioDuplicates.UseVisualStyleBackColor = False
        '
        'RadioAll
        '
        Me.RadioAll.Appearance = Appearance.Button
        Me.RadioAll.BackColor = Color.Transparent
        Me.RadioAll.BackgroundImageLayout = ImageLayout.Stretch
        Me.RadioAll.Cursor = Cursors.Hand
        Me.RadioAll.FlatAppearance.BorderSize = 0
        Me.RadioAll.FlatAppearance.MouseOverBackColor = Color.Lavender
        Me.RadioAll.FlatStyle = FlatStyle.Flat
        Me.RadioAll.Font = New Font(ResourceStrings.DecodeString(-1519608572), 8.25!)
        Me.RadioAll.ForeColor = Color.White
        Me.RadioAll.Image = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594198)), Image)
        Me.RadioAll.ImageAlign = ContentAlignment.TopCenter
        Me.RadioAll.Location = New Point(617, 23)
        Me.RadioAll.Name = ResourceStrings.DecodeString(-1519594161)
        Me.RadioAll.Padding = New Padding(0, 0, 0, 1)
        Me.RadioAll.Size = New Size(119, 65)
        Me.RadioAll.TabIndex = 0
        Me.RadioAll.TabStop = True
        Me.RadioAll.Text = ResourceStrings.DecodeString(-1519601690)
        Me.RadioAll.TextAlign = ContentAlignment.BottomCenter
        Me.RadioAll.UseVisualStyleBackColor = False
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.BackColor = Color.Transparent
        Me.NoteLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 12.0!)
        Me.NoteLabel.ForeColor = Color.WhiteSmoke
        Me.NoteLabel.Location = New Point(100, 48)
        Me.NoteLabel.Name = ResourceStrings.DecodeString(-1519615550)
        Me.NoteLabel.Size = New Size(109, 19)
        Me.NoteLabel.TabIndex = 5
        Me.NoteLabel.Text = ResourceStrings.DecodeString(-1519594118)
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
        'ExportButton
        '
        Me.ExportButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.ExportButton.BackColor = Color.Transparent
        Me.ExportButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594065)), Image)
        Me.ExportButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.ExportButton.Cursor = Cursors.Hand
        Me.ExportButton.FlatAppearance.BorderSize = 0
        Me.ExportButton.FlatAppearance.MouseOverBackColor = Color.RoyalBlue
        Me.ExportButton.FlatStyle = FlatStyle.Flat
        Me.ExportButton.Location = New Point(833, 5)
        Me.ExportButton.Name = ResourceStrings.DecodeString(-1519594040)
        Me.ExportButton.Size = New Size(17, 14)
        Me.ExportButton.TabIndex = 0
        Me.ExportButton.UseVisualStyleBackColor = False
        '
        'SaveReportButton
        '
        Me.SaveReportButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.SaveReportButton.BackColor = Color.Transparent
        Me.SaveReportButton.BackgroundImage = ImageResources.GetSaveIcon()
        Me.SaveReportButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.SaveReportButton.Cursor = Cursors.Hand
        Me.SaveReportButton.FlatAppearance.BorderSize = 0
        Me.SaveReportButton.FlatAppearance.MouseOverBackColor = Color.RoyalBlue
        Me.SaveReportButton.FlatStyle = FlatStyle.Flat
        Me.SaveReportButton.Location = New Point(853, 6)
        Me.SaveReportButton.Name = ResourceStrings.DecodeString(-1519594011)
        Me.SaveReportButton.Size = New Size(17, 14)
        Me.SaveReportButton.TabIndex = 1
        Me.SaveReportButton.UseVisualStyleBackColor = False
        '
        'OpenButton
        '
        Me.OpenButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.OpenButton.BackColor = Color.LightCoral
        Me.OpenButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594473)), Image)
        Me.OpenButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.OpenButton.Cursor = Cursors.Hand
        Me.OpenButton.FlatAppearance.BorderSize = 0
        Me.OpenButton.FlatAppearance.MouseOverBackColor = Color.LightCoral
        Me.OpenButton.FlatStyle = FlatStyle.Flat
        Me.OpenButton.Location = New Point(873, 4)
        Me.OpenButton.Name = ResourceStrings.DecodeString(-1519608940)
        Me.OpenButton.Size = New Size(17, 16)
        Me.OpenButton.TabIndex = 2
        Me.OpenButton.UseVisualStyleBackColor = False
        '
        'MoveFilesButton
        '
        Me.MoveFilesButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.MoveFilesButton.BackColor = Color.Transparent
        Me.MoveFilesButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594441)), Image)
        Me.MoveFilesButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.MoveFilesButton.Cursor = Cursors.Hand
        Me.MoveFilesButton.FlatAppearance.BorderSize = 0
        Me.MoveFilesButton.FlatAppearance.MouseOverBackColor = Color.RoyalBlue
        Me.MoveFilesButton.FlatStyle = FlatStyle.Flat
        Me.MoveFilesButton.Location = New Point(843, 57)
        Me.MoveFilesButton.Name = ResourceStrings.DecodeString(-1519594412)
        Me.MoveFilesButton.Size = New Size(19, 20)
        Me.MoveFilesButton.TabIndex = 9
        Me.MoveFilesButton.UseVisualStyleBackColor = False
        '
        'DeleteFilesButton
        '
        Me.DeleteFilesButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.DeleteFilesButton.BackColor = Color.Transparent
        Me.DeleteFilesButton.BackgroundImage = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594427)), Image)
        Me.DeleteFilesButton.BackgroundImageLayout = ImageLayout.Zoom
        Me.DeleteFilesButton.Cursor = Cursors.Hand
        Me.DeleteFilesButton.FlatAppearance.BorderSize = 0
        Me.DeleteFilesButton.FlatAppearance.MouseOverBackColor = Color.RoyalBlue
        Me.DeleteFilesButton.FlatStyle = FlatStyle.Flat
        Me.DeleteFilesButton.Location = New Point(870, 58)
        Me.DeleteFilesButton.Name = ResourceStrings.DecodeString(-1519594394)
        Me.DeleteFilesButton.Size = New Size(20, 17)
        Me.DeleteFilesButton.TabIndex = 10
        Me.DeleteFilesButton.UseVisualStyleBackColor = False
        '
        'OptionsLabel
        '
        Me.OptionsLabel.AutoSize = True
        Me.OptionsLabel.BackColor = Color.Transparent
        Me.OptionsLabel.Font = New Font(ResourceStrings.DecodeString(-1519606431), 16.0!)
        Me.OptionsLabel.ForeColor = Color.Linen
        Me.OptionsLabel.Location = New Point(116, 21)
        Me.OptionsLabel.Name = ResourceStrings.DecodeString(-1519594349)
        Me.OptionsLabel.Size = New Size(73, 25)
        Me.OptionsLabel.TabIndex = 3
        Me.OptionsLabel.Text = ResourceStrings.DecodeString(-1519594367)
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
        Me.Controls.Add(Me.MouseCanvas)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Icon = CType(resources.GetObject(ResourceStrings.DecodeString(-1519594316)), Icon)
        Me.MinimumSize = New Size(900, 650)
        Me.Name = ResourceStrings.DecodeString(-1519611121)
        Me.Padding = New Padding(2)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.DecodeString(-1519610545)
        Me.ResultsContextMenu2.ResumeLayout(False)
        Me.ContentPanel2.ResumeLayout(False)
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.ListContextMenu.ResumeLayout(False)
        Me.ContextMenu2.ResumeLayout(False)
        Me.ResultsContextMenu.ResumeLayout(False)
        Me.OptionsHostPanel.ResumeLayout(False)
        Me.ScanSettings.ResumeLayout(False)
        Me.ResultsTab.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        Me.OutputGroup.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsPanel.ResumeLayout(False)
        Me.SortGroup.ResumeLayout(False)
        Me.SortGroup.PerformLayout()
        Me.ScanProgress.ResumeLayout(False)
        Me.ScanProgress.PerformLayout()
        CType(Me.MinSizeUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThresholdUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HashProgress.ResumeLayout(False)
        Me.HashProgress.PerformLayout()
        Me.FilterPanel.ResumeLayout(False)
        Me.Comparer.ResumeLayout(False)
        Me.Comparer.PerformLayout()
        Me.ResultsPanel.ResumeLayout(False)
        Me.FiltersGroup.ResumeLayout(False)
        Me.ProgressPanel.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.SettingsTab.ResumeLayout(False)
        Me.DetailsTab.ResumeLayout(False)
        Me.LegendCanvas.ResumeLayout(False)
        Me.ExcludeTab.ResumeLayout(False)
        Me.SummaryGroupBox.ResumeLayout(False)
        Me.SummaryGroupBox.PerformLayout()
        Me.PieChartPanel.ResumeLayout(False)
        CType(Me.DuplicatesChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HashEngine.ResumeLayout(False)
        Me.HashEngine.PerformLayout()
        Me.FileList.ResumeLayout(False)
        Me.FileList.PerformLayout()
        Me.ThumbCanvas.ResumeLayout(False)
        Me.ThumbCanvas.PerformLayout()
        Me.HashList.ResumeLayout(False)
        Me.HashList.PerformLayout()
        Me.PreviewCanvas.ResumeLayout(False)
        Me.PreviewCanvas.PerformLayout()
        Me.ProgressTracker.ResumeLayout(False)
        Me.ProgressTracker.PerformLayout()
        Me.LogTab.ResumeLayout(False)
        Me.ToolbarPanel.ResumeLayout(False)
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.ResumeLayout(False)
        Me.ResultTabControl.ResumeLayout(False)
        Me.HistoryTab.ResumeLayout(False)
        CType(Me.ExclusionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsGridTab.ResumeLayout(False)
        CType(Me.DuplicateGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreviewTab.ResumeLayout(False)
        CType(Me.FileGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BrowsePanel.ResumeLayout(False)
        Me.LayoutPanel.ResumeLayout(False)
        Me.LayoutPanel.PerformLayout()
        Me.StatusPanel.ResumeLayout(False)
        CType(Me.Thumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InfoPanel.ResumeLayout(False)
        Me.ActionPanel.ResumeLayout(False)
        Me.Scanner.ResumeLayout(False)
        Me.Scanner.PerformLayout()
        Me.MouseCanvas.ResumeLayout(False)
        Me.MouseCanvas.PerformLayout()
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
    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressTimer As System.Windows.Forms.Timer
    Friend WithEvents ResultsContextMenu2 As ContextMenuStrip
    Friend WithEvents MenuItem18 As ToolStripMenuItem
    Friend WithEvents MenuItem19 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator12 As ToolStripSeparator
    Friend WithEvents MenuItem1 As ToolStripMenuItem
    Friend WithEvents MenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator11 As ToolStripSeparator
    Friend WithEvents MenuItem20 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator13 As ToolStripSeparator
    Friend WithEvents MenuItem15 As ToolStripMenuItem
    Friend WithEvents MenuItem6 As ToolStripMenuItem
    Friend WithEvents MenuItem7 As ToolStripMenuItem
    Friend WithEvents MenuItem8 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator7 As ToolStripSeparator
    Friend WithEvents MenuItem9 As ToolStripMenuItem
    Friend WithEvents MenuItem10 As ToolStripMenuItem
    Friend WithEvents MenuItem23 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator16 As ToolStripSeparator
    Friend WithEvents MenuItem21 As ToolStripMenuItem
    Friend WithEvents MenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator6 As ToolStripSeparator
    Friend WithEvents MenuItem4 As ToolStripMenuItem
    Friend WithEvents MenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator15 As ToolStripSeparator
    Friend WithEvents MenuItem22 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator14 As ToolStripSeparator
    Friend WithEvents ToolbarSeparator8 As ToolStripSeparator
    Friend WithEvents MenuItem11 As ToolStripMenuItem
    Friend WithEvents MenuItem17 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator9 As ToolStripSeparator
    Friend WithEvents MenuItem12 As ToolStripMenuItem
    Friend WithEvents MenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator10 As ToolStripSeparator
    Friend WithEvents MenuItem14 As ToolStripMenuItem
    Friend WithEvents MenuItem16 As ToolStripMenuItem
    Friend WithEvents ListImages As ImageList
    Friend WithEvents HelpTooltip As ToolTip
    Friend WithEvents ContentPanel2 As Panel
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusLabel As ToolStripStatusLabel
    Friend WithEvents OptionsDropDown As ToolStripDropDownButton
    Friend WithEvents MenuItem24 As ToolStripMenuItem
    Friend WithEvents MenuItem25 As ToolStripMenuItem
    Friend WithEvents StatusLabel22 As ToolStripStatusLabel
    Friend WithEvents StatusLabel3 As ToolStripStatusLabel
    Friend WithEvents ListContextMenu As ContextMenuStrip
    Friend WithEvents MenuItem26 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator17 As ToolStripSeparator
    Friend WithEvents MenuItem27 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator18 As ToolStripSeparator
    Friend WithEvents MenuItem28 As ToolStripMenuItem
    Friend WithEvents MenuItem29 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator19 As ToolStripSeparator
    Friend WithEvents MenuItem30 As ToolStripMenuItem
    Friend WithEvents ContextMenu2 As ContextMenuStrip
    Friend WithEvents MenuItem31 As ToolStripMenuItem
    Friend WithEvents MenuItem32 As ToolStripMenuItem
    Friend WithEvents MenuItem33 As ToolStripMenuItem
    Friend WithEvents MenuItem34 As ToolStripMenuItem
    Friend WithEvents MenuItem35 As ToolStripMenuItem
    Friend WithEvents MenuItem36 As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator20 As ToolStripSeparator
    Friend WithEvents MenuItem37 As ToolStripMenuItem
    Friend WithEvents OptionsHostPanel As Panel
    Friend WithEvents CheckVersionWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusDetailLabel As ToolStripStatusLabel
    Friend WithEvents DetailPanel As Panel
    Friend WithEvents OutputGroup As GroupBox
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents SortGroup As GroupBox
    Friend WithEvents FolderLabel As Label
    Friend WithEvents FolderComboBox As ComboBox
    Friend WithEvents ThresholdUpDown As NumericUpDown
    Friend WithEvents FromLabel As Label
    Friend WithEvents Comparer As GradientBorderPanel
    Friend WithEvents ByContentRadio As RadioButton
    Friend WithEvents FiltersGroup As GroupBox
    Friend WithEvents DropZone As DoubleBufferedListView
    Friend WithEvents DropTarget As DoubleBufferedListView
    Friend WithEvents LegendCanvas As ContainerPanel
    Friend WithEvents CloseButton2 As Button
    Friend WithEvents SummaryGroupBox As GroupBox
    Friend WithEvents FilterLabel As Label
    Friend WithEvents HashEngine As GradientBorderPanel
    Friend WithEvents FileList As DoubleBufferedTablePanel
    Friend WithEvents ScanStatusLabel As Label
    Friend WithEvents WastedLabel As Label
    Friend WithEvents TotalLabel As Label
    Friend WithEvents SortLabel As Label
    Friend WithEvents ElapsedTimeLabel As Label
    Friend WithEvents SummaryLabel As Label
    Friend WithEvents ThumbCanvas As ContainerPanel
    Friend WithEvents StatusTextLabel As Label
    Friend WithEvents HashList As DoubleBufferedTablePanel
    Friend WithEvents WarningLabel As Label
    Friend WithEvents GroupLabel As Label
    Friend WithEvents PreviewCanvas As ContainerPanel
    Friend WithEvents ProgressTracker As GaugePanel
    Friend WithEvents ExclusionGrid As DataGridView
    Friend WithEvents ResultsGridTab As TabPage
    Friend WithEvents DuplicateGrid As DataGridView
    Friend WithEvents PreviewTab As TabPage
    Friend WithEvents FileGrid As DataGridView
    Friend WithEvents BrowsePanel As Panel
    Friend WithEvents LayoutPanel As TableLayoutPanel
    Friend WithEvents TitleLabel As Label
    Friend WithEvents GridCountLabel As Label
    Friend WithEvents GridSizeLabel As Label
    Friend WithEvents PathLabel As Label
    Friend WithEvents GridHashLabel As Label
    Friend WithEvents GridDateLabel As Label
    Friend WithEvents GridTypeLabel As Label
    Friend WithEvents GridNameLabel As Label
    Friend WithEvents DetailsBox As RichTextBox
    Friend WithEvents Thumbnail As PictureBox
    Friend WithEvents InfoPanel As Panel
    Friend WithEvents HoverLabel As Label
    Friend WithEvents ActionPanel As Panel
    Friend WithEvents Scanner As GradientBorderPanel
    Friend WithEvents ScanButton As Button
    Friend WithEvents CancelScanButton As Button
    Friend WithEvents FolderCombo As ComboBox
    Friend WithEvents FolderCaptionLabel As Label
    Friend WithEvents FolderBrowseButton As Button
    Friend WithEvents SelectAllFilesButton As Button
    Friend WithEvents MouseCanvas As ContainerPanel
    Friend WithEvents RadioSelected As RadioButton
    Friend WithEvents RadioDuplicates As RadioButton
    Friend WithEvents RadioAll As RadioButton
    Friend WithEvents NoteLabel As Label
    Friend WithEvents ExportButton As Button
    Friend WithEvents SaveReportButton As Button
    Friend WithEvents OpenButton As Button
    Friend WithEvents MoveFilesButton As Button
    Friend WithEvents DeleteFilesButton As Button
    Friend WithEvents OptionsLabel As Label

End Class
