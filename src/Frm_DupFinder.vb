' Declares the duplicate finder window's controls as WithEvents fields, together with two user32
' imports, Win32 message constants and a few fields for form state. The controls fall into groups
' for scan settings (folders, file types, size and date filters, scan type), scan progress
' (counts, timings, a pie chart) and duplicate resolution. There are also menu items and a
' background worker for a version check. Because the fields are WithEvents, a method that names
' one in a Handles clause is attached when a control is assigned and detached when the field is
' reassigned or set to Nothing.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Imports Microsoft
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports TagLib
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_DupFinder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private ComponentContainer As System.ComponentModel.IContainer

    Friend WithEvents Ts_BuyKey As Global.System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnselectAllMenuItem As ToolStripMenuItem
    Friend WithEvents ImportExportListMenu As ContextMenuStrip
    Friend WithEvents ExportScanResultMenuItem As ToolStripMenuItem
    Friend WithEvents ImportScanResultMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' ScanSwitchTabs is typed as SilentTabControl, unlike FoldersTabControl and
    ''' ScanResultsTabControl, so members specific to that type are reachable only through this
    ''' field.
    ''' </summary>
    Friend WithEvents ScanSwitchTabs As SilentTabControl
    Friend WithEvents ScanSettingsPage As TabPage
    Friend WithEvents FilterStatusLabel As Label
    Friend WithEvents StatusBubblePicture As PictureBox
    Friend WithEvents StartScanButton As Button
    Friend WithEvents FileTypesPanel As Panel
    Friend WithEvents ExcludedFileTypesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IncludedFileTypesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EditIncludedFileTypesButton As Button
    Friend WithEvents EditExcludedFileTypesButton As Button
    Friend WithEvents HeaderLabelTwo As Label
    ''' <summary>
    ''' ScanFileSizeCheckBox and ScanFileDatesCheckBox are FilterGroupBox instances despite their
    ''' names, so only FilterGroupBox members can be used through them.
    ''' </summary>
    Friend WithEvents ScanFileSizeCheckBox As FilterGroupBox
    Friend WithEvents FileSizeToNumeric As NumericUpDown
    Friend WithEvents FileSizeFromCombo As ComboBox
    Friend WithEvents ScanFileDatesCheckBox As FilterGroupBox
    Friend WithEvents ByCreateDateRadio As RadioButton
    Friend WithEvents FileDateToPicker As DateTimePicker
    Friend WithEvents FileDateFromPicker As DateTimePicker
    Friend WithEvents ByModifyDateRadio As RadioButton
    Friend WithEvents DateLabelThree As Label
    Friend WithEvents ScanTypePanel As Panel
    Friend WithEvents ScanTypeLabel As Label
    Friend WithEvents AllFileTypesRadio As RadioButton
    Friend WithEvents AudioFilesRadio As RadioButton
    Friend WithEvents SettingsLinkLabel As LinkLabel
    Friend WithEvents FoldersPanel As Panel
    Friend WithEvents ManageFoldersPanel As Panel
    Friend WithEvents RemoveSelectedButton As Button
    Friend WithEvents ClearAllButton As Button
    Friend WithEvents AddFoldersButton As Button
    Friend WithEvents DragDropMessagePanel As Panel
    Friend WithEvents FoldersTabControl As TabControl
    Friend WithEvents IncludedPage As TabPage
    Friend WithEvents IncludedColumnHeader As ColumnHeader
    Friend WithEvents ExcludedPage As TabPage
    Friend WithEvents ExcludedColumnHeader As ColumnHeader
    Friend WithEvents LoadProjectButton As Button
    Friend WithEvents SaveProjectButton As Button
    Friend WithEvents ScanProgressPage As TabPage
    Friend WithEvents ActionLabel As Label
    Friend WithEvents TotalFilesLabel As Label
    Friend WithEvents ProgressCaptionTwentyOne As Label
    Friend WithEvents ScannedFilesLabel As Label
    Friend WithEvents StopScanButton As Button
    Friend WithEvents ProgressCaptionEleven As Label
    Friend WithEvents RemainingTimeLabel As Label
    Friend WithEvents ProgressCaptionNineteen As Label
    Friend WithEvents ProgressCaptionTwelve As Label
    Friend WithEvents ProgressCaptionSeventeen As Label
    Friend WithEvents FoundDuplicatesLabel As Label
    Friend WithEvents PieChart As Chart
    Friend WithEvents RemainingTimeCaptionLabel As Label
    Friend WithEvents ScanTimeLabel As Label
    Friend WithEvents ScanResultMessageLabel As Label
    Friend WithEvents FixButton As Button
    Friend WithEvents ResultCaptionSeven As Label
    Friend WithEvents DupSizeLabel As Label
    Friend WithEvents ResultCaptionTwenty As Label
    Friend WithEvents ResolveDuplicatesPage As TabPage
    Friend WithEvents ResultPanel As Panel
    Friend WithEvents FinalResultSplitContainer As SplitContainer
    Friend WithEvents ScanResultsTabControl As TabControl
    ''' <summary>
    ''' This worker's DoWork handler runs on a thread-pool thread, so it must not touch the controls
    ''' above directly. ProgressChanged and RunWorkerCompleted are raised through the
    ''' synchronization context of the thread that called RunWorkerAsync, which is the UI thread
    ''' when started from the form.
    ''' </summary>
    Friend WithEvents CheckNewVersionWorker As BackgroundWorker
    Friend WithEvents PieChartPanel As ContainerPanel
    Friend WithEvents FourthGroupBox As GroupBox
    Friend WithEvents VersionStatusLabel As ToolStripStatusLabel
    Friend WithEvents VersionLabel As ToolStripStatusLabel

#Region "Windows PI"

    ''' <summary>
    ''' SendMessage blocks until the target window's procedure handles the message, and then returns
    ''' its result. Sending WM_NCLBUTTONDOWN with HT_CAPTION to a form's handle makes Windows treat
    ''' the current mouse press as one on the title bar, which starts a native window move.
    ''' </summary>
    <DllImport("user32.dll")> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    ''' <summary>
    ''' ReleaseCapture frees mouse capture held by a window of the calling thread. In the title-bar
    ''' pattern it is called before sending WM_NCLBUTTONDOWN, so the clicked control stops receiving
    ''' the mouse input that the move needs. It returns False when it fails.
    ''' </summary>
    <DllImport("user32.dll")> _
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    '#########################
    'Finding Duplicates
    '#########################

    Public Const WM_NCLBUTTONDOWN As Integer = 161
    ''' <summary>
    ''' This constant value specifies on which part of the windows the user clicked
    ''' </summary>
    Public Const HT_CAPTION As Integer = 2

#End Region

#Region "Variables"
    'UI Variables

    '0= first time , 1 = need reset

    ''' <summary>
    ''' This variable is used to compare music files based on the Id3 tags inside (Actually the file tags are compared based on the loaded Id3 selected in the settings).
    ''' </summary>
    Public MusicTag As TagLib.File

    'ResetRow = False( No reset ), ResetRow = True (Reset current row)

    Private CachedPath As String
    ''' <summary>
    ''' As a Boolean field it starts as False on each new form instance, and it is shared by every
    ''' method of the class rather than passed between them.
    ''' </summary>
    Private IsRefreshPending As Boolean

#End Region

End Class
