Imports System.Threading

Partial Public Class Frm_DupFinder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public PageRadioButtons As New List(Of RadioButton)
    Public NewVersionFound As Boolean = False
    ''' <summary>
    ''' Variable to manage the interval between events that raise progress fired from progress reporter
    ''' </summary>
    ''' <remarks></remarks>
    Public ProgressInterval As Long = 0
    ''' <summary>
    ''' Variable that hold the state of if a process is still running
    ''' </summary>
    ''' <remarks></remarks>
    Public VProcessInProgress As Boolean = False
    ''' <summary>
    ''' Variable that hold the last progress value
    ''' </summary>
    ''' <remarks></remarks>
    Public LastProgressValue As Integer = 0
    ''' <summary>
    ''' Using a counter to count the milliseconds a background process is working
    ''' </summary>
    ''' <remarks></remarks>
    Public ScanStopwatch As New Stopwatch   'using this as a stopwatch
    ''' <summary>
    ''' Variable to hold the results of ScanStopwatch.ElapsedTicks
    ''' </summary>
    ''' <remarks></remarks>
    Public TickCount As Long = 0
    ''' <summary>
    ''' Created unsignaled, so any thread that calls WaitOne on this gate blocks until Set is
    ''' called; Reset closes it again.
    ''' </summary>
    Private ReadOnly _pauseGate As New ManualResetEvent(False)
    ''' <summary>
    ''' Variable to Hold the Percentage state of the background worker
    ''' </summary>
    ''' <remarks></remarks>
    Public Perc As Integer = 0  'holds the percentage state of the background worker
    ''' <summary>
    ''' Holding the state to know in which state the progress bar is.
    ''' </summary>
    ''' <remarks></remarks>
    Public BgwStateSet As Integer = 0
    ''' <summary>
    ''' Holds the time a task started
    ''' </summary>
    ''' <remarks></remarks>
    Public TimeCounter As Long = 0
    ''' <summary>
    ''' Holds the data if a task has been cancelled
    ''' </summary>
    ''' <remarks></remarks>
    Public IsCanceled As Boolean = False
    ''' <summary>
    ''' IsLoading is a global  variable  for signaling that the current form is still loading
    ''' </summary>
    ''' <remarks></remarks>
    Public IsLoading As Boolean = True
    ''' <summary>
    ''' Hold the current images similarity value.
    ''' </summary>
    ''' <remarks></remarks>
    Public ImageSimilarityRatio As Integer = 85
    ''' <summary>
    ''' Hold the current filename similarity cut-off value. default is 0.65.
    ''' </summary>
    ''' <remarks></remarks>
    Public FileNamesSimilarityRatio As Double = 0.65
    ''' <summary>
    ''' Hold the DIr path of the current foldre being processed
    ''' </summary>
    ''' <remarks></remarks>
    Public CurrentPath As String = String.Empty
    ''' <summary>
    ''' Holds the value of the current action
    ''' </summary>
    ''' <remarks></remarks>
    Public CurrentAction As String = String.Empty 'Holds the value of the current action
    ''' <summary>
    ''' Holds the state if the preview panel is opend or closed
    ''' </summary>
    ''' <remarks></remarks>
    Public PreviewState As Boolean = True   'Holds the state of preview to true opend
    ''' <summary>
    ''' Holds the currently selected file to open.
    ''' </summary>
    ''' <remarks></remarks>
    Public FileToOpen As String = String.Empty
    ''' <summary>
    ''' These counters are Long, so they can go past Integer.MaxValue (2,147,483,647) without
    ''' overflowing.
    ''' </summary>
    Public vv_TotalFiles As Long = 0
    Public vv_DuplicateFiles As Long = 0
    Public vv_DuplicateGroups As Long = 0
    Public vv_DuplicateCount As Long = 0
    ''' <summary>
    ''' This starts from the same resource string as vv_SelectedFilesSize, so both size texts read
    ''' the same before any scan.
    ''' </summary>
    Public vv_DuplicateDiskUsage As String = ResourceStrings.DecodeString(-1519602965)
    Public vv_dupFiles As Long = 0
    Public vv_TotalScannedFiles As Long = 0
    Public vv_SelectedFilesCount As Long = 0
    Public vv_SelectedFilesSize As String = ResourceStrings.DecodeString(-1519602965)
    Public vv_TotalSelectedCount As Long = 0
    Public vv_TotalSelectedSize As Long = 0
    Public FileScanType As Integer = 0
    Public MusicScanType As Integer = 0
    Public ImageScanType As Integer = 0
    Public SizeSortDirection As Integer = 0

    Public CurrRowIndex As Integer = 0
    Public ResetRow As Boolean = False
    Public V_Folders_FileTypes_NeedRefresh As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run first, because none of the designer-created controls exist
    ''' until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is always disposed, even if disposing the component
        ' container throws.
        Try
            ' Contained components are disposed only on an explicit Dispose call, not on the
            ' finalizer path, where other managed objects may already have been finalized.
            If disposing AndAlso ComponentContainer IsNot Nothing Then
                ComponentContainer.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
