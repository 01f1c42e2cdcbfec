' Declares the designer-side half of a Windows Forms settings dialog: every control as a Friend
' WithEvents field, plus public font, colour and change-flag fields that other code can read or
' set, and private state for initialization, change tracking and a list of setting names. Creating
' an instance runs the field initializers first, then the constructor, which calls
' InitializeComponent. Dispose releases the private component container before handing off to the
' base Form, and it does so even if that first step throws.
Imports System.ComponentModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_AppSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any Handles clause bound to these fields stay attached when a field is given
    ''' a new control instance, because VB moves the handlers from the old object to the new one.
    ''' Friend scope lets other code in the same assembly reach the controls directly.
    ''' </summary>
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Tb_ScanSettings As System.Windows.Forms.TabPage
    Friend WithEvents Btn_RestoreDef As System.Windows.Forms.Button
    Friend WithEvents Chk_ScanSubfolders As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_DoNotScanRecycleBin As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SkipTmpFiles As System.Windows.Forms.CheckBox
    Friend WithEvents Tb_FilesAction As System.Windows.Forms.TabPage
    Friend WithEvents Chk_ProtectSystemFolders As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SkipZeroFiles As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SkipSystemFiles As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SkipHiddenFiles As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_DeleteEmptyFolders As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_ColorProccessedFiles As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_DeleteToRecycleBin As System.Windows.Forms.CheckBox
    Friend WithEvents Tb_ProtectedFolders As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Btn_Ok As System.Windows.Forms.Button
    Friend WithEvents Lst_ProtectedFolders As System.Windows.Forms.ListBox
    Friend WithEvents Btn_Clear As System.Windows.Forms.Button
    Friend WithEvents Btn_Remove As System.Windows.Forms.Button
    Friend WithEvents Btn_Add As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_BackupFolder As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Prefix As System.Windows.Forms.TextBox
    Friend WithEvents Chk_MaintainFoldersStructur As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Browes As System.Windows.Forms.Button
    Friend WithEvents lbl_SelectedRowFontSample As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_ConfirmOnExit As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_LoadUserSettings As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_MaximizeWindow As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SaveUserSetting As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_MinimizeWhileScanning As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_AppLogFile As System.Windows.Forms.TextBox
    Friend WithEvents Chk_AppLog As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_ChooseAppLog As System.Windows.Forms.Button
    Friend WithEvents Btn_ReadAppLog As System.Windows.Forms.Button
    Friend WithEvents Chk_AutoUpdateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Tab_UIsettings As System.Windows.Forms.TabPage
    Friend WithEvents Dgv_SampleRows As System.Windows.Forms.DataGridView
    Friend WithEvents Btn_Color1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Color2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_SelectedRowFont As System.Windows.Forms.Label
    Friend WithEvents Btn_Font2 As System.Windows.Forms.Button
    Friend WithEvents lbl_RowFont As System.Windows.Forms.Label
    Friend WithEvents Btn_Font1 As System.Windows.Forms.Button
    Friend WithEvents Selected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Grp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmb_Languages As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Chk_StartHelp As System.Windows.Forms.CheckBox
    Friend WithEvents Tab_ScanType As System.Windows.Forms.TabPage
    Friend WithEvents Grp_AllFiles As System.Windows.Forms.GroupBox
    Friend WithEvents Grp_Images As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_DupCRC As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_DupExtention As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_DupFileSize As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_DupSimilar_FileName As System.Windows.Forms.CheckBox
    Friend WithEvents Grp_Audio As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_ImageSameName As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SameAspectRatio As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SameResolution As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NumericUpDown exposes its Value as Decimal, so readers of this control and of
    ''' Num_Similar_FilesR below must convert it explicitly when they need an integer.
    ''' </summary>
    Friend WithEvents Num_ImageSimilarity As System.Windows.Forms.NumericUpDown
    Friend WithEvents Chk_ImageSimilarity As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_RowFontSample As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Rb_Tags_Properties As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_Music_Data As System.Windows.Forms.RadioButton
    Friend WithEvents Chk_ByTitle As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_MusicFileName As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_ByAlbum As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_ByArtist As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_ImageFiles As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_AudioFiles As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_AllFilesScan As System.Windows.Forms.RadioButton
    Friend WithEvents CustomPanel1 As GradientBorderPanel
    Friend WithEvents Num_Similar_FilesR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Chk_ResetAllPages As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Both fonts are built when the instance is created, from the same decoded family name at 9
    ''' points. They are separate Font objects, so replacing one leaves the other untouched.
    ''' </summary>
    Public PrimaryFont As New Font _
        (ResourceStrings.DecodeString(-1519608572), 9)
    Public SecondaryFont As New Font _
        (ResourceStrings.DecodeString(-1519608572), 9)
    ''' <summary>
    ''' New Color() gives the default structure, which equals Color.Empty and has IsEmpty True. An
    ''' unset colour can therefore be told apart from one explicitly set to black.
    ''' </summary>
    Public PrimaryColor As New Color()
    Public SecondaryColor As New Color()
    Public PrimaryForeColor As New Color()
    Public SecondaryForeColor As New Color()
    ''' <summary>
    ''' Starts False on every new instance. It is public so that code outside the form can read or
    ''' set it.
    ''' </summary>
    Public UiChanged As Boolean = False
    ''' <summary>
    ''' Starts False, and the constructor shown here does not change it.
    ''' </summary>
    Private _isInitializing As Boolean = False
    ''' <summary>
    ''' Remains Nothing after construction, because neither a field initializer nor the constructor
    ''' creates it. It must be assigned before any member is called on it.
    ''' </summary>
    Private _changeTracker As FormTracker
    ''' <summary>
    ''' Holds six entries. Each is decoded once per instance during field initialization and stored
    ''' in the order listed, so code that indexes into this array depends on that order.
    ''' </summary>
    Private _settingNames() As String = {
            ResourceStrings.DecodeString(-1519608568), ResourceStrings.DecodeString(-1519608525),
            ResourceStrings.DecodeString(-1519608518), ResourceStrings.DecodeString(-1519608531),
            ResourceStrings.DecodeString(-1519608492), ResourceStrings.DecodeString(-1519608481)
            }

#Region "Init"

    ''' <summary>
    ''' In VB, field initializers run after the base Form constructor but before this body. The
    ''' fonts, colours and name array are therefore ready before InitializeComponent runs.
    ''' </summary>
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees that MyBase.Dispose still runs if disposing the container
        ' raises an exception. Without it, the form's own cleanup would be skipped.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' may already be gone, so the container is left alone. AndAlso short-circuits, so
            ' _components is never dereferenced when it is Nothing.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Always reached, on both the explicit-dispose path and the finalizer path, so the
            ' base Form can do its own cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
