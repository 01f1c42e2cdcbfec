''' <summary>
''' The main window's images, icons and texts for the end of a scan (a resource class missing from
''' the first commit, written from its callers). The art is a blank placeholder, made once.
''' </summary>
Friend NotInheritable Class ImageResources

    ' Taskbar overlay icons and their texts.
    Public Shared ReadOnly Property Cancel As Icon = Icon.FromHandle(New Bitmap(16, 16).GetHicon())
    Public Shared ReadOnly Property Error48 As Icon = Icon.FromHandle(New Bitmap(48, 48).GetHicon())
    Public Shared ReadOnly Property Ok48 As Icon = Icon.FromHandle(New Bitmap(48, 48).GetHicon())
    Public Shared ReadOnly Property ProcessCanceled As String = "Scan canceled"
    Public Shared ReadOnly Property ErrorMessage As String = "The scan stopped because of an error."
    Public Shared ReadOnly Property DoneText As String = "Scan complete"
    Public Shared ReadOnly Property ResultsReady As String = "Scan complete, results ready"
    Public Shared ReadOnly Property CancelScanTitle As String = "Cancel scan"
    Public Shared ReadOnly Property CancellingText As String = "Canceling..."

    ' Maximise and restore button pictures.
    Public Shared ReadOnly Property RestoreImage As Image = New Bitmap(16, 16)
    Public Shared ReadOnly Property MaximizeImage As Image = New Bitmap(16, 16)
    Public Shared ReadOnly Property maximize01 As Image = New Bitmap(16, 16)
    Public Shared ReadOnly Property maximize02 As Image = New Bitmap(16, 16)

    ' Title bar background and the maximise/restore button picture.
    Public Shared ReadOnly Property GetHeaderBackground As Image = New Bitmap(16, 16)
    Public Shared ReadOnly Property GetRestoreIcon As Image = New Bitmap(16, 16)

End Class
