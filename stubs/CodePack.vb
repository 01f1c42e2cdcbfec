' Stand-in for the Windows API Code Pack (Dialogs, Taskbar, Shell): it is not served here.
' Only the members that the program calls, done with WinForms and GDI+.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.WindowsAPICodePack.Dialogs

    Public Enum CommonFileDialogResult
        None = 0
        Ok = 1
        Cancel = 2
    End Enum

    ''' <summary>Opens a folder or file picker through the WinForms dialogs.</summary>
    Public Class CommonOpenFileDialog
        Implements IDisposable

        Public Property IsFolderPicker As Boolean
        Public Property Multiselect As Boolean
        Public Property EnsurePathExists As Boolean
        Public Property InitialDirectory As String
        Private _fileNames As New List(Of String)

        Public ReadOnly Property FileNames As IEnumerable(Of String)
            Get
                Return _fileNames
            End Get
        End Property

        Public ReadOnly Property FileName As String
            Get
                Return If(_fileNames.Count > 0, _fileNames(0), String.Empty)
            End Get
        End Property

        Public Function ShowDialog() As CommonFileDialogResult
            _fileNames.Clear()
            If IsFolderPicker Then
                ' Multiselect is ignored for folders: FolderBrowserDialog returns one folder.
                Using dlg As New FolderBrowserDialog With {.SelectedPath = InitialDirectory}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return CommonFileDialogResult.Cancel
                    _fileNames.Add(dlg.SelectedPath)
                End Using
            Else
                Using dlg As New OpenFileDialog With {.InitialDirectory = InitialDirectory, .Multiselect = Multiselect, .CheckPathExists = EnsurePathExists}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return CommonFileDialogResult.Cancel
                    _fileNames.AddRange(dlg.FileNames)
                End Using
            End If
            Return CommonFileDialogResult.Ok
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Enum TaskbarProgressBarState
        NoProgress = 0
        Indeterminate = 1
        Normal = 2
        [Error] = 4
        Paused = 8
    End Enum

    ''' <summary>There is no Windows taskbar here: IsPlatformSupported is False, and the program
    ''' takes its own path. The instance only keeps what it is told.</summary>
    Public Class TaskbarManager
        Private Shared ReadOnly _instance As New TaskbarManager
        Public ReadOnly Property State As TaskbarProgressBarState
        Public ReadOnly Property Value As Integer
        Public ReadOnly Property Maximum As Integer

        Public Shared ReadOnly Property IsPlatformSupported As Boolean
            Get
                ' Fixed at False, where the real property is True on Windows 7 and later.
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property Instance As TaskbarManager
            Get
                Return _instance
            End Get
        End Property

        ''' <summary>
        ''' Only stored; nothing reaches the taskbar, unlike the real manager.
        ''' </summary>
        Public Sub SetProgressState(ByVal state As TaskbarProgressBarState)
            _State = state
        End Sub

        Public Sub SetProgressValue(ByVal currentValue As Integer, ByVal maximumValue As Integer)
            _Value = currentValue
            _Maximum = maximumValue
        End Sub

        ''' <summary>
        ''' Sets the form's own icon and ignores the text, where the real call badges the taskbar
        ''' button.
        ''' </summary>
        Public Sub SetOverlayIcon(ByVal windowHandle As IntPtr, ByVal icon As Icon, ByVal accessibilityText As String)
            Dim form As Form = TryCast(Control.FromHandle(windowHandle), Form)
            If form IsNot Nothing AndAlso icon IsNot Nothing Then form.Icon = icon
        End Sub
    End Class

End Namespace

Namespace Microsoft.WindowsAPICodePack.Shell

    ''' <summary>A file and its thumbnail: the picture itself for an image, else the file's icon.</summary>
    Public Class ShellFile
        Implements IDisposable

        Private ReadOnly _path As String

        Private Sub New(ByVal path As String)
            _path = path
        End Sub

        Public Shared Function FromFilePath(ByVal path As String) As ShellFile
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException(path)
            Return New ShellFile(path)
        End Function

        Public ReadOnly Property Thumbnail As ShellThumbnail
            Get
                Return New ShellThumbnail(_path)
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ShellThumbnail
        Private ReadOnly _path As String

        Friend Sub New(ByVal path As String)
            _path = path
        End Sub

        Public ReadOnly Property ExtraLargeBitmap As Bitmap
            Get
                ' Not the shell's thumbnail: an image is scaled to fit 256 pixels, and any other
                ' file gets its icon stretched to 256 by 256.
                Const side As Integer = 256
                Try
                    Using img As Image = Image.FromFile(_path)
                        Dim scale As Double = Math.Min(side / img.Width, side / img.Height)
                        Return New Bitmap(img, Math.Max(1, CInt(img.Width * scale)), Math.Max(1, CInt(img.Height * scale)))
                    End Using
                Catch ex As Exception
                    Using ico As Icon = Icon.ExtractAssociatedIcon(_path)
                        Return New Bitmap(ico.ToBitmap(), side, side)
                    End Using
                End Try
            End Get
        End Property
    End Class

End Namespace

Namespace Microsoft.WindowsAPICodePack.Shell.PropertySystem
    ' The program imports this namespace; it uses none of its members.
    Friend Module PropertySystemNamespace
    End Module
End Namespace
